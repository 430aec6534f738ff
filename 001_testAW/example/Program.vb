' Example of part 001's library: lists the products through ProductTableAdapter.GetData and,
' given a product ID and a new name, renames that product through Fill, the typed row and Update.
' Usage: mono Example.exe [productID newName]
Module Program

    Sub Main(ByVal args() As String)
        Dim adapter As New testAW.AdventureWorksDataSetTableAdapters.ProductTableAdapter
        If args.Length = 2 Then
            Dim products As New testAW.AdventureWorksDataSet.ProductDataTable
            adapter.Fill(products)
            Dim product As testAW.AdventureWorksDataSet.ProductRow = products.FindByProductID(CInt(args(0)))
            If product Is Nothing Then
                Console.WriteLine("No product " & args(0) & " with a subcategory.")
                Environment.Exit(1)
            End If
            product.Name = args(1)
            Console.WriteLine("Rows affected: " & adapter.Update(products))
        End If
        For Each product As testAW.AdventureWorksDataSet.ProductRow In adapter.GetData()
            Console.WriteLine(product.ProductID & vbTab & product.ProductNumber & vbTab & product.Name & vbTab & product.ProductSubcategoryID)
        Next
    End Sub
End Module
