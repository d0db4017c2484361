Namespace Global.PrivaTor.welnoDexTableAdapters

    Public Class welnoDexTests
        ''' <summary>
        ''' This adapter works on the tblpackage table that the braleRix adapter also uses, without
        ''' a price column.
        ''' </summary>
        Private ReadOnly adapter As New tblpackageTableAdapter()

        Private Function Package(tag As String) As DataRow
            Return RowsOf(adapter.GetData(), "Motherboard", tag).Single()
        End Function

        <Fact>
        Public Sub GetData_ReturnsThePackagesWithTheirValues_AlsoThoseWithNullParts()
            Dim tag = NewTag(), withNulls = NewTag()
            ' Insert takes six values here, with no price.
            Assert.Equal(1, adapter.Insert(tag, "i5", "1TB", "8GB", "GTX 1650", "Tower"))
            ' Uses the braleRix adapter to write a row with null parts, since this adapter refuses
            ' Nothing for a part. Both write the same table.
            Call New PrivaTor.braleRixTableAdapters.tblpackageTableAdapter().Insert(withNulls, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

            Dim row = Package(tag)
            Assert.Equal(New Object() {"i5", "1TB", "8GB", "GTX 1650", "Tower"}, {row("Processor"), row("HDD"), row("RAM"), row("Graphic_Card"), row("Case")})
            ' Reading still returns rows whose parts are null.
            Assert.True(Package(withNulls).IsNull("Processor"))
        End Sub

        <Fact>
        Public Sub UpdateDataSet_SavesAddedChangedAndDeletedRows()
            Dim changed = NewTag(), deleted = NewTag(), added = NewTag()
            adapter.Insert(changed, "i5", "1TB", "8GB", "GTX", "Tower")
            adapter.Insert(deleted, "i3", "500GB", "4GB", "GT", "Mini")
            Dim dataSet As New welnoDex()
            Dim table = dataSet.Tables("tblpackage")
            ' Fill takes the typed table, so the dataset's table is cast to it.
            adapter.Fill(CType(table, welnoDex.tblpackageDataTable))

            RowsOf(table, "Motherboard", changed).Single()("RAM") = "16GB"
            RowsOf(table, "Motherboard", deleted).Single().Delete()
            ' The id is Nothing here, and after Update the row holds the id the database gave it.
            Dim addedRow = table.Rows.Add(Nothing, added, "i9", "2TB", "32GB", "RTX", "Tower")
            ' Updating the dataset saves its tblpackage rows: one update, one delete and one
            ' insert make the 3.
            Assert.Equal(3, adapter.Update(dataSet))

            Assert.Equal("16GB", CStr(Package(changed)("RAM")))
            Assert.Empty(RowsOf(adapter.GetData(), "Motherboard", deleted))
            Dim saved = Package(added)
            Assert.Equal("RTX", CStr(saved("Graphic_Card")))
            Assert.Equal(saved("Package_id"), addedRow("Package_id"))
        End Sub

        <Fact>
        Public Sub Insert_RefusesNothingForAPart_AndWritesNothing()
            Dim tag = NewTag()

            ' The exception names the HDD argument, the one passed as Nothing.
            Assert.Equal("HDD", Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(tag, "i5", Nothing, "8GB", "GTX", "Tower")).ParamName)
            ' No tagged row exists afterward, so the refused insert wrote nothing.
            Assert.Empty(RowsOf(adapter.GetData(), "Motherboard", tag))
        End Sub

        <Fact>
        Public Sub UpdateByValues_ChangesTheRowOfTheOriginalValues_AndNotOfStaleOnes()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower")
            Dim id = Package(tag)("Package_id")

            ' The original Processor "i3" does not match the stored "i5", so 0 rows change.
            Assert.Equal(0, adapter.Update(tag, "i9", "1TB", "8GB", "GTX", "Tower", id, tag, "i3", "1TB", "8GB", "GTX", "Tower"))
            Assert.Equal("i5", CStr(Package(tag)("Processor")))

            ' With the current values as originals the update matches, and Processor becomes "i7".
            Assert.Equal(1, adapter.Update(tag, "i7", "1TB", "8GB", "GTX", "Tower", id, tag, "i5", "1TB", "8GB", "GTX", "Tower"))
            Assert.Equal("i7", CStr(Package(tag)("Processor")))
        End Sub

        <Fact>
        Public Sub Delete_RemovesTheRowOfTheOriginalValues()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower")

            ' Deletes by the id plus the six original values.
            Assert.Equal(1, adapter.Delete(Package(tag)("Package_id"), tag, "i5", "1TB", "8GB", "GTX", "Tower"))
            Assert.Empty(RowsOf(adapter.GetData(), "Motherboard", tag))
        End Sub
    End Class
End Namespace
