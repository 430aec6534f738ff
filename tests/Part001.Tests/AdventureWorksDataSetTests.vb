' The typed dataset's own rules, without the database.
Public Class AdventureWorksDataSetTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with an empty
    ''' dataset.
    ''' </summary>
    Private ReadOnly dataSet As New AdventureWorksDataSet

    ' A product with every column that the table requires, not yet added to it.
    Friend Shared Function NewProduct(ByVal products As AdventureWorksDataSet.ProductDataTable, ByVal name As String, ByVal productNumber As String) As AdventureWorksDataSet.ProductRow
        Dim product As AdventureWorksDataSet.ProductRow = products.NewProductRow()
        product.Name = name
        product.ProductNumber = productNumber
        product.MakeFlag = True
        product.FinishedGoodsFlag = True
        product.SafetyStockLevel = 100
        product.ReorderPoint = 75
        product.StandardCost = 1481.9379D
        product.ListPrice = 2384.07D
        product.DaysToManufacture = 4
        product.SellStartDate = New Date(2011, 5, 31)
        product.rowguid = Guid.NewGuid()
        product.ModifiedDate = New Date(2014, 2, 8, 10, 1, 36, 827)
        Return product
    End Function

    Private Function AddProduct(ByVal productID As Integer, ByVal subcategory As AdventureWorksDataSet.ProductSubcategoryRow) As AdventureWorksDataSet.ProductRow
        ' The name and number come from the ID, so ID 7 gives "Product 7" and "PR-7", and no two
        ' added rows share them.
        Dim product As AdventureWorksDataSet.ProductRow = NewProduct(dataSet.Product, "Product " & productID, "PR-" & productID)
        ' The ID is set before the row is added, so FindByProductID can find the row by that key.
        product.ProductID = productID
        ' Assigning the parent row copies its ProductSubcategoryID into the product, and passing
        ' Nothing leaves the product with no subcategory.
        product.ProductSubcategoryRow = subcategory
        dataSet.Product.AddProductRow(product)
        Return product
    End Function

    <Fact>
    Public Sub NullColumnsThrowStrongTypingExceptionUntilSetAndCanBeSetNullAgain()
        Dim product As AdventureWorksDataSet.ProductRow = AddProduct(7, Nothing)
        Assert.True(product.IsColorNull())
        ' Reading a null column through its typed property throws instead of returning Nothing, so
        ' callers must check IsColorNull first.
        Assert.Throws(Of StrongTypingException)(Function() product.Color)
        product.Color = "Red"
        Assert.False(product.IsColorNull())
        Assert.Equal("Red", product.Color)
        product.SetColorNull()
        Assert.True(product.IsColorNull())
        ' FindByProductID looks the row up by primary key and returns the very row that was added;
        ' a key that is absent, such as 8, gives Nothing.
        Assert.Same(product, dataSet.Product.FindByProductID(7))
        Assert.Null(dataSet.Product.FindByProductID(8))
    End Sub

    <Fact>
    Public Sub RelationsJoinProductsToSubcategoriesAndSubcategoriesToCategories()
        Dim bikes As AdventureWorksDataSet.ProductCategoryRow = dataSet.ProductCategory.AddProductCategoryRow("Bikes", Guid.NewGuid(), New Date(2008, 4, 30))
        Dim roadBikes As AdventureWorksDataSet.ProductSubcategoryRow = dataSet.ProductSubcategory.AddProductSubcategoryRow(bikes, "Road Bikes", Guid.NewGuid(), New Date(2008, 4, 30))
        Dim road150 As AdventureWorksDataSet.ProductRow = AddProduct(3, roadBikes)
        Dim road250 As AdventureWorksDataSet.ProductRow = AddProduct(4, roadBikes)
        ' Product 5 has no parent, so it must not appear among the children of roadBikes.
        AddProduct(5, Nothing)

        Assert.Equal(roadBikes.ProductSubcategoryID, road150.ProductSubcategoryID)
        Assert.Same(roadBikes, road150.ProductSubcategoryRow)
        ' The child rows are expected in the order they were added, 3 then 4.
        Assert.Equal({road150, road250}, roadBikes.GetProductRows())
        Assert.Same(bikes, roadBikes.ProductCategoryRow)
        Assert.Equal({roadBikes}, bikes.GetProductSubcategoryRows())
    End Sub
End Class
