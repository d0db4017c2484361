Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class tblpackageTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
    
    Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
    
    Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
    
    Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblpackage"
        tableMapping.ColumnMappings.Add("Package_id", "Package_id")
        tableMapping.ColumnMappings.Add("Motherboard", "Motherboard")
        tableMapping.ColumnMappings.Add("Processor", "Processor")
        tableMapping.ColumnMappings.Add("HDD", "HDD")
        tableMapping.ColumnMappings.Add("RAM", "RAM")
        tableMapping.ColumnMappings.Add("Graphic_Card", "Graphic_Card")
        tableMapping.ColumnMappings.Add("Case", "Case")
        tableMapping.ColumnMappings.Add("Price", "Price")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblpackage` WHERE ((`Package_id` = @Original_Package_id) AND ((@IsN"& _ 
            "ull_Motherboard = 1 AND `Motherboard` IS NULL) OR (`Motherboard` = @Original_Mot"& _ 
            "herboard)) AND ((@IsNull_Processor = 1 AND `Processor` IS NULL) OR (`Processor` "& _ 
            "= @Original_Processor)) AND ((@IsNull_HDD = 1 AND `HDD` IS NULL) OR (`HDD` = @Or"& _ 
            "iginal_HDD)) AND ((@IsNull_RAM = 1 AND `RAM` IS NULL) OR (`RAM` = @Original_RAM)"& _ 
            ") AND ((@IsNull_Graphic_Card = 1 AND `Graphic_Card` IS NULL) OR (`Graphic_Card` "& _ 
            "= @Original_Graphic_Card)) AND ((@IsNull_Case = 1 AND `Case` IS NULL) OR (`Case`"& _ 
            " = @Original_Case)) AND ((@IsNull_Price = 1 AND `Price` IS NULL) OR (`Price` = @"& _ 
            "Original_Price)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Package_id"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Package_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Motherboard"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Motherboard"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Processor"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Processor"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Processor"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Processor"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_HDD"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "HDD"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_HDD"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "HDD"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_RAM"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "RAM"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_RAM"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RAM"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Graphic_Card"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Graphic_Card"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Case"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Case"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Case"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Case"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Price"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Price"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Price"
        param.DbType = Global.System.Data.DbType.[Double]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
        param.IsNullable = true
        param.SourceColumn = "Price"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblpackage` (`Motherboard`, `Processor`, `HDD`, `RAM`, `Graphic_Card"& _ 
            "`, `Case`, `Price`) VALUES (@Motherboard, @Processor, @HDD, @RAM, @Graphic_Card,"& _ 
            " @Case, @Price)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Motherboard"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Processor"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Processor"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@HDD"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "HDD"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@RAM"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RAM"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Graphic_Card"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Case"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Case"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Price"
        param.DbType = Global.System.Data.DbType.[Double]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
        param.IsNullable = true
        param.SourceColumn = "Price"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `tblpackage` SET `Motherboard` = @Motherboard, `Processor` = @Processor, `"& _ 
            "HDD` = @HDD, `RAM` = @RAM, `Graphic_Card` = @Graphic_Card, `Case` = @Case, `Pric"& _ 
            "e` = @Price WHERE ((`Package_id` = @Original_Package_id) AND ((@IsNull_Motherboa"& _ 
            "rd = 1 AND `Motherboard` IS NULL) OR (`Motherboard` = @Original_Motherboard)) AN"& _ 
            "D ((@IsNull_Processor = 1 AND `Processor` IS NULL) OR (`Processor` = @Original_P"& _ 
            "rocessor)) AND ((@IsNull_HDD = 1 AND `HDD` IS NULL) OR (`HDD` = @Original_HDD)) "& _ 
            "AND ((@IsNull_RAM = 1 AND `RAM` IS NULL) OR (`RAM` = @Original_RAM)) AND ((@IsNu"& _ 
            "ll_Graphic_Card = 1 AND `Graphic_Card` IS NULL) OR (`Graphic_Card` = @Original_G"& _ 
            "raphic_Card)) AND ((@IsNull_Case = 1 AND `Case` IS NULL) OR (`Case` = @Original_C"& _ 
            "ase)) AND ((@IsNull_Price = 1 AND `Price` IS NULL) OR (`Price` = @Original_Price"& _ 
            ")))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Motherboard"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Processor"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Processor"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@HDD"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "HDD"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@RAM"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RAM"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Graphic_Card"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Case"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Case"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Price"
        param.DbType = Global.System.Data.DbType.[Double]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
        param.IsNullable = true
        param.SourceColumn = "Price"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Package_id"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Package_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Motherboard"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Motherboard"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Motherboard"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Processor"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Processor"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Processor"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Processor"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_HDD"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "HDD"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_HDD"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "HDD"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_RAM"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "RAM"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_RAM"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RAM"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Graphic_Card"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Graphic_Card"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Graphic_Card"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Case"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Case"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Case"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Case"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Price"
        param.DbType = Global.System.Data.DbType.[Int32]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Int32]
        param.IsNullable = true
        param.SourceColumn = "Price"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Price"
        param.DbType = Global.System.Data.DbType.[Double]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.[Double]
        param.IsNullable = true
        param.SourceColumn = "Price"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
    'A row that Update inserts takes the key the database gave it in place of its temporary one.
    Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.MySql.Data.MySqlClient.MySqlRowUpdatedEventArgs) Handles _adapter.RowUpdated
        If ((e.Status = Global.System.Data.UpdateStatus.[Continue]) AndAlso (e.StatementType = Global.System.Data.StatementType.Insert)) Then
            e.Row("Package_id") = CType(e.Command.LastInsertedId,Integer)
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.privatorConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT `Package_id`, `Motherboard`, `Processor`, `HDD`, `RAM`, `Graphic_Card`, `C"& _ 
            "ase`, `Price` FROM `tblpackage`"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As braleRix.tblpackageDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As braleRix.tblpackageDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As braleRix.tblpackageDataTable = New braleRix.tblpackageDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As braleRix.tblpackageDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As braleRix) As Integer
        Return Me.Adapter.Update(dataSet, "tblpackage")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_Package_id As Integer, ByVal Original_Motherboard As String, ByVal Original_Processor As String, ByVal Original_HDD As String, ByVal Original_RAM As String, ByVal Original_Graphic_Card As String, ByVal Original_Case As String, ByVal Original_Price As Global.System.Nullable(Of Double)) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Package_id,Integer)
        If (Original_Motherboard Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Motherboard,String)
        End If
        If (Original_Processor Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Processor,String)
        End If
        If (Original_HDD Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_HDD,String)
        End If
        If (Original_RAM Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_RAM,String)
        End If
        If (Original_Graphic_Card Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Graphic_Card,String)
        End If
        If (Original_Case Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Case,String)
        End If
        If (Original_Price.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Price.Value,Double)
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal Motherboard As String, ByVal Processor As String, ByVal HDD As String, ByVal RAM As String, ByVal Graphic_Card As String, ByVal _Case As String, ByVal Price As Global.System.Nullable(Of Double)) As Integer
        If (Motherboard Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Motherboard,String)
        End If
        If (Processor Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Processor,String)
        End If
        If (HDD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(HDD,String)
        End If
        If (RAM Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(RAM,String)
        End If
        If (Graphic_Card Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Graphic_Card,String)
        End If
        If (_Case Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(_Case,String)
        End If
        If (Price.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Price.Value,Double)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal Motherboard As String, ByVal Processor As String, ByVal HDD As String, ByVal RAM As String, ByVal Graphic_Card As String, ByVal _Case As String, ByVal Price As Global.System.Nullable(Of Double), ByVal Original_Package_id As Integer, ByVal Original_Motherboard As String, ByVal Original_Processor As String, ByVal Original_HDD As String, ByVal Original_RAM As String, ByVal Original_Graphic_Card As String, ByVal Original_Case As String, ByVal Original_Price As Global.System.Nullable(Of Double)) As Integer
        If (Motherboard Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Motherboard,String)
        End If
        If (Processor Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Processor,String)
        End If
        If (HDD Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HDD,String)
        End If
        If (RAM Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RAM,String)
        End If
        If (Graphic_Card Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Graphic_Card,String)
        End If
        If (_Case Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(_Case,String)
        End If
        If (Price.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Price.Value,Double)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Package_id,Integer)
        If (Original_Motherboard Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Motherboard,String)
        End If
        If (Original_Processor Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Processor,String)
        End If
        If (Original_HDD Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_HDD,String)
        End If
        If (Original_RAM Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_RAM,String)
        End If
        If (Original_Graphic_Card Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Graphic_Card,String)
        End If
        If (Original_Case Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Case,String)
        End If
        If (Original_Price.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Price.Value,Double)
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
