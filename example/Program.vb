' Uses the three TableAdapters as a caller would, against the privator database of the README.
Module Program

    ''' <summary>
    ''' Writes a row's values in column order, joined by bars and indented under the heading of the
    ''' call that read them.
    ''' </summary>
    Sub Print(row As DataRow)
        Console.WriteLine("  " & String.Join(" | ", row.ItemArray))
    End Sub

    Sub Main()
        Dim packages As New PrivaTor.braleRixTableAdapters.tblpackageTableAdapter()
        ' Insert's result is the count of rows written, which the tests expect to be 1. The second
        ' insert passes Nothing for the price, which the tests show is stored as null.
        Console.WriteLine("braleRix Insert: " & packages.Insert("ASUS Prime B550", "Ryzen 5 5600", "1TB SSD", "16GB", "RTX 3060", "Midi Tower", 899.0))
        Console.WriteLine("braleRix Insert: " & packages.Insert("MSI H610M", "Core i3-12100", "500GB SSD", "8GB", "UHD 730", "Mini Tower", Nothing))
        Dim table = packages.GetData()
        Console.WriteLine("braleRix GetData:")
        For Each row As DataRow In table.Rows
            Print(row)
        Next

        ' Takes the second-to-last and the last rows of the read table, named priced and unpriced
        ' after the two inserts above.
        Dim priced = table.Rows(table.Rows.Count - 2), unpriced = table.Rows(table.Rows.Count - 1)
        ' The first seven arguments are the new values, here RAM 32GB and price 949. The id and
        ' the seven values the row holds now follow, and the update changes a row only if they
        ' still match.
        Console.WriteLine("braleRix Update: " & packages.Update(priced("Motherboard"), priced("Processor"), priced("HDD"), "32GB", priced("Graphic_Card"), priced("Case"), 949.0,
            priced("Package_id"), priced("Motherboard"), priced("Processor"), priced("HDD"), priced("RAM"), priced("Graphic_Card"), priced("Case"), priced("Price")))
        ' Delete also matches on the id plus every original value. Nothing for the price matches
        ' the null that the second insert stored.
        Console.WriteLine("braleRix Delete: " & packages.Delete(unpriced("Package_id"), unpriced("Motherboard"), unpriced("Processor"), unpriced("HDD"), unpriced("RAM"), unpriced("Graphic_Card"), unpriced("Case"), Nothing))

        Console.WriteLine("welnoDex GetData:")
        ' This adapter reads the same tblpackage table, so it lists the rows the braleRix adapter
        ' just changed.
        For Each row As DataRow In New PrivaTor.welnoDexTableAdapters.tblpackageTableAdapter().GetData().Rows
            Print(row)
        Next

        Dim spares As New PrivaTor.renneVanTableAdapters.tblspareTableAdapter()
        Console.WriteLine("renneVan Insert: " & spares.Insert("RAM", "Fury Beast 16GB", "Kingston", 45.9))
        Dim spareTable = spares.GetData()
        Dim spare = spareTable.Rows(spareTable.Rows.Count - 1)
        ' Setting the value marks the row as modified, so Update(spareTable) saves it and returns
        ' the count of rows saved.
        spare("Price") = 39.9
        Console.WriteLine("renneVan Update: " & spares.Update(spareTable))
        Console.WriteLine("renneVan GetData:")
        For Each row As DataRow In spares.GetData().Rows
            Print(row)
        Next
        ' The row's Price now reads 39.9, the value the update saved, so these originals match the
        ' stored row.
        Console.WriteLine("renneVan Delete: " & spares.Delete(spare("Product_id"), spare("Product_type"), spare("Product_name"), spare("Manufacturer"), spare("Price")))
    End Sub
End Module
