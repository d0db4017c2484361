Namespace Global.PrivaTor.braleRixTableAdapters

    Public Class braleRixTests
        ''' <summary>
        ''' xUnit builds a new test class for each test, so each test gets its own adapter. The
        ''' database behind it stays shared.
        ''' </summary>
        Private ReadOnly adapter As New tblpackageTableAdapter()

        ''' <summary>
        ''' Rereads the whole table and expects exactly one row whose Motherboard holds the tag.
        ''' Single throws if the tag matched no row or several.
        ''' </summary>
        Private Function Package(tag As String) As DataRow
            Return RowsOf(adapter.GetData(), "Motherboard", tag).Single()
        End Function

        <Fact>
        Public Sub GetData_ReturnsThePackagesWithTheirValues()
            Dim tag = NewTag()
            ' The tag goes into Motherboard, the column every lookup in this class searches.
            Assert.Equal(1, adapter.Insert(tag, "i5", "1TB", "8GB", "GTX 1650", "Tower", 499.5))

            Dim row = Package(tag)
            Assert.Equal(New Object() {"i5", "1TB", "8GB", "GTX 1650", "Tower"}, {row("Processor"), row("HDD"), row("RAM"), row("Graphic_Card"), row("Case")})
            Assert.Equal(499.5, row("Price"))
        End Sub

        <Fact>
        Public Sub Fill_ReplacesTheTableOnlyWhenClearBeforeFill()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower", 1)
            Dim table As New braleRix.tblpackageDataTable()
            ' Two values fill the first two columns: the id is left Nothing and Motherboard is
            ' "kept". This marks a row that exists only in the local table.
            table.Rows.Add(Nothing, "kept")

            adapter.ClearBeforeFill = False
            ' With ClearBeforeFill off, Fill adds the database rows beside the local one. With it
            ' on, the table is emptied first, so "kept" disappears while the tagged row returns.
            adapter.Fill(table)
            Assert.Single(RowsOf(table, "Motherboard", "kept"))
            Assert.Single(RowsOf(table, "Motherboard", tag))

            adapter.ClearBeforeFill = True
            adapter.Fill(table)
            Assert.Empty(RowsOf(table, "Motherboard", "kept"))
            Assert.Single(RowsOf(table, "Motherboard", tag))
        End Sub

        <Fact>
        Public Sub UpdateTable_SavesAddedChangedAndDeletedRows()
            Dim changed = NewTag(), deleted = NewTag(), added = NewTag()
            ' Processor and Price start null here. Saving the changed row therefore relies on the
            ' update matching null originals.
            adapter.Insert(changed, Nothing, "1TB", "8GB", "GTX", "Tower", Nothing)
            adapter.Insert(deleted, "i3", "500GB", "4GB", "GT", "Mini", 200)
            Dim table = adapter.GetData()

            RowsOf(table, "Motherboard", changed).Single()("Processor") = "i7"
            RowsOf(table, "Motherboard", deleted).Single().Delete()
            ' The id is Nothing here. The check at the end shows that after Update the row carries
            ' the id the database gave it.
            Dim addedRow = table.Rows.Add(Nothing, added, "i9", "2TB", "32GB", "RTX", "Tower", 1999)
            ' The 3 counts one update, one delete and one insert, each saved from its row state.
            Assert.Equal(3, adapter.Update(table))

            Assert.Equal("i7", CStr(Package(changed)("Processor")))
            Assert.Empty(RowsOf(adapter.GetData(), "Motherboard", deleted))
            Dim saved = Package(added)
            Assert.Equal(1999.0, saved("Price"))
            Assert.Equal(saved("Package_id"), addedRow("Package_id"))
        End Sub

        <Fact>
        Public Sub UpdateDataSet_SavesTheTblpackageTable()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower", 500)
            Dim dataSet As New braleRix()
            ' Fill takes the typed table, so the dataset's Tables lookup is cast to it.
            adapter.Fill(CType(dataSet.Tables("tblpackage"), braleRix.tblpackageDataTable))

            RowsOf(dataSet.Tables("tblpackage"), "Motherboard", tag).Single()("Price") = 450
            ' Only the price change is pending in the dataset's tblpackage table, so one row is
            ' saved.
            Assert.Equal(1, adapter.Update(dataSet))

            Assert.Equal(450.0, Package(tag)("Price"))
        End Sub

        <Fact>
        Public Sub UpdateTable_RowChangedInTheDatabaseSinceRead_Throws()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower", 500)
            Dim table = adapter.GetData()
            Dim row = RowsOf(table, "Motherboard", tag).Single()
            ' Changes RAM in the database behind the read table, so the row's original RAM of 8GB
            ' no longer matches the stored row.
            adapter.Update(tag, "i5", "1TB", "16GB", "GTX", "Tower", 500, row("Package_id"), tag, "i5", "1TB", "8GB", "GTX", "Tower", 500)

            row("Price") = 400
            ' The price update now affects no row, and the DataAdapter reports that as a
            ' DBConcurrencyException.
            Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        End Sub

        <Fact>
        Public Sub Insert_StoresNothingAsNull()
            Dim tag = NewTag()
            Assert.Equal(1, adapter.Insert(tag, Nothing, "1TB", "8GB", "GTX", "Tower", Nothing))

            Dim row = Package(tag)
            Assert.True(row.IsNull("Processor"))
            Assert.True(row.IsNull("Price"))
        End Sub

        <Fact>
        Public Sub UpdateByValues_FindsTheRowThroughNullOriginals_AndNotThroughStaleOnes()
            Dim tag = NewTag()
            adapter.Insert(tag, Nothing, "1TB", "8GB", "GTX", "Tower", Nothing)
            Dim id = Package(tag)("Package_id")

            ' The original Processor "i5" does not match the stored null, so no row changes. The
            ' next line confirms Processor is still null.
            Assert.Equal(0, adapter.Update(tag, "i9", "1TB", "8GB", "GTX", "Tower", 999, id, tag, "i5", "1TB", "8GB", "GTX", "Tower", Nothing))
            Assert.True(Package(tag).IsNull("Processor"))

            ' Nothing as the original Processor and Price matches the nulls, so this update finds
            ' the row.
            Assert.Equal(1, adapter.Update(tag, "i7", "1TB", "8GB", "GTX", "Tower", 100, id, tag, Nothing, "1TB", "8GB", "GTX", "Tower", Nothing))
            Assert.Equal({"i7", 100.0}, {Package(tag)("Processor"), Package(tag)("Price")})
        End Sub

        <Fact>
        Public Sub Delete_RemovesTheRowOfTheOriginalValues()
            Dim tag = NewTag()
            adapter.Insert(tag, "i5", "1TB", "8GB", "GTX", "Tower", 500)

            ' Deletes by the id and every original value, including the price of 500.
            Assert.Equal(1, adapter.Delete(Package(tag)("Package_id"), tag, "i5", "1TB", "8GB", "GTX", "Tower", 500))
            Assert.Empty(RowsOf(adapter.GetData(), "Motherboard", tag))
        End Sub
    End Class
End Namespace
