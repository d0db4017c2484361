' All tests share the one privator database, and two adapters share tblpackage: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestRows
    ' A value no other test writes, to find a test's own rows among the shared table's.
    Public Function NewTag() As String
        Return Guid.NewGuid().ToString("N")
    End Function

    ' The rows of table whose column holds tag.
    Public Function RowsOf(table As DataTable, column As String, tag As String) As DataRow()
        Return table.Select(String.Format("{0} = '{1}'", column, tag))
    End Function
End Module
