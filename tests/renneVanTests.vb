Namespace Global.PrivaTor.renneVanTableAdapters

    Public Class renneVanTests
        ''' <summary>
        ''' Each test gets a new instance, but all of them write to the one shared tblspare table.
        ''' </summary>
        Private ReadOnly adapter As New tblspareTableAdapter()

        ''' <summary>
        ''' Expects exactly one spare whose Product_name holds the tag. Single throws on none or
        ''' several.
        ''' </summary>
        Private Function Spare(tag As String) As DataRow
            Return RowsOf(adapter.GetData(), "Product_name", tag).Single()
        End Function

        <Fact>
        Public Sub GetData_ReturnsTheSparePartsWithTheirValues()
            Dim tag = NewTag()
            ' Argument order is type, name, manufacturer and price, with the tag as the name.
            Assert.Equal(1, adapter.Insert("RAM", tag, "Kingston", 45.9))

            Dim row = Spare(tag)
            Assert.Equal(New Object() {"RAM", "Kingston", 45.9}, {row("Product_type"), row("Manufacturer"), row("Price")})
        End Sub

        <Fact>
        Public Sub UpdateTable_SavesAddedChangedAndDeletedRows()
            Dim changed = NewTag(), deleted = NewTag(), added = NewTag()
            adapter.Insert("HDD", changed, "Seagate", 60)
            adapter.Insert("Mouse", deleted, "Logitech", 15)
            Dim table = adapter.GetData()

            ' Setting the price marks this row as modified, the delete below marks its row as
            ' deleted, and Rows.Add marks the new one as added.
            RowsOf(table, "Product_name", changed).Single()("Price") = 55
            RowsOf(table, "Product_name", deleted).Single().Delete()
            ' The id is Nothing here, and the check below shows Update fills it with the id the
            ' database assigned.
            Dim addedRow = table.Rows.Add(Nothing, "Keyboard", added, "Cherry", 80)
            ' The 3 counts one update, one delete and one insert.
            Assert.Equal(3, adapter.Update(table))

            Assert.Equal(55.0, CDbl(Spare(changed)("Price")))
            Assert.Empty(RowsOf(adapter.GetData(), "Product_name", deleted))
            Dim saved = Spare(added)
            Assert.Equal("Cherry", CStr(saved("Manufacturer")))
            Assert.Equal(saved("Product_id"), addedRow("Product_id"))
        End Sub

        <Fact>
        Public Sub Insert_StoresNothingAsNull()
            Dim tag = NewTag()
            Assert.Equal(1, adapter.Insert("Cable", tag, "Generic", Nothing))

            Assert.True(Spare(tag).IsNull("Price"))
        End Sub

        <Fact>
        Public Sub UpdateByValues_ChangesTheRowOfTheOriginalValues_AndNotOfStaleOnes()
            Dim tag = NewTag()
            adapter.Insert("RAM", tag, "Kingston", 45)
            Dim id = Spare(tag)("Product_id")

            ' The original price of 50 does not match the stored 45, so 0 rows change and the
            ' price stays at 45.
            Assert.Equal(0, adapter.Update("RAM", tag, "Kingston", 30, id, "RAM", tag, "Kingston", 50))
            Assert.Equal(45.0, CDbl(Spare(tag)("Price")))

            ' All originals match the stored row, so manufacturer and price change together.
            Assert.Equal(1, adapter.Update("RAM", tag, "Corsair", 40, id, "RAM", tag, "Kingston", 45))
            Assert.Equal(New Object() {"Corsair", 40.0}, {Spare(tag)("Manufacturer"), Spare(tag)("Price")})
        End Sub

        <Fact>
        Public Sub Delete_RemovesTheRowOfTheOriginalValues()
            Dim tag = NewTag()
            adapter.Insert("GPU", tag, "MSI", 300)

            ' Deletes by the id plus the four original values.
            Assert.Equal(1, adapter.Delete(Spare(tag)("Product_id"), "GPU", tag, "MSI", 300))
            Assert.Empty(RowsOf(adapter.GetData(), "Product_name", tag))
        End Sub
    End Class
End Namespace
