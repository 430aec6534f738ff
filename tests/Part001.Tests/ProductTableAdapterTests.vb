' Part 001's ProductTableAdapter against the SQL Server stand-in, each test from the seed:
' products 2 to 5 have a subcategory, product 1 has none.
Public Class ProductTableAdapterTests

    ''' <summary>
    ''' Each test gets its own adapter, because xUnit builds a new instance of this class for each
    ''' test.
    ''' </summary>
    Private ReadOnly adapter As New AdventureWorksDataSetTableAdapters.ProductTableAdapter
    Private Shared ReadOnly SellStart As New Date(2011, 5, 31)

    Public Sub New()
        ' Reseeding before every test undoes the previous test's inserts, updates and deletes.
        Database.Reseed()
    End Sub

    Private Shared Function IDs(ByVal products As AdventureWorksDataSet.ProductDataTable) As Integer()
        ' The IDs are sorted, so assertions do not depend on the order in which rows were filled.
        Return (From product As AdventureWorksDataSet.ProductRow In products Select product.ProductID Order By ProductID).ToArray()
    End Function

    Private Shared Function Name(ByVal productID As Integer) As Object
        ' The tests expect Nothing once the product no longer exists.
        Return Database.Scalar("SELECT Name FROM Production.Product WHERE ProductID = @p0", productID)
    End Function

    <Fact>
    Public Sub FillAndGetDataReturnTheProductsThatHaveASubcategory()
        Dim products As New AdventureWorksDataSet.ProductDataTable
        ' Fill returns the number of rows it loaded: the four products with a subcategory, leaving
        ' out product 1.
        Assert.Equal(4, adapter.Fill(products))
        Assert.Equal({2, 3, 4, 5}, IDs(products))
        Assert.Equal({2, 3, 4, 5}, IDs(adapter.GetData()))
    End Sub

    <Fact>
    Public Sub UpdateInsertsAddedRowsWritesChangedRowsAndRemovesDeletedRows()
        Dim products As New AdventureWorksDataSet.ProductDataTable
        ' With a negative seed and step, added rows get the temporary IDs -1, -2 and so on, which
        ' cannot clash with the filled keys 2 to 5.
        products.ProductIDColumn.AutoIncrementSeed = -1
        products.ProductIDColumn.AutoIncrementStep = -1
        adapter.Fill(products)
        Dim added As AdventureWorksDataSet.ProductRow = AdventureWorksDataSetTests.NewProduct(products, "Touring-1000 Blue, 46", "BK-T79U-46")
        added.ProductSubcategoryID = 2
        products.AddProductRow(added)
        Assert.Equal(-1, added.ProductID)
        products.FindByProductID(3).Name = "Road-150 Blue, 62"
        products.FindByProductID(5).Delete()

        ' Three rows are affected: one insert, one update and one delete.
        Assert.Equal(3, adapter.Update(products))

        ' After the insert, the row is refreshed from the database, so -1 is replaced by the
        ' identity value 6, the next after the seeded 5.
        Assert.Equal(6, added.ProductID)
        Assert.Equal("Touring-1000 Blue, 46", Name(6))
        Assert.Equal("Road-150 Blue, 62", Name(3))
        Assert.Null(Name(5))
        Assert.Equal({2, 3, 4, 6}, IDs(adapter.GetData()))
        ' The row read back after the insert matches the stored one, so it can be changed again.
        added.ListPrice = 2500D
        ' This overload writes only the given row, which now holds its stored values, so the
        ' update matches exactly one row.
        Assert.Equal(1, adapter.Update(added))
    End Sub

    <Fact>
    Public Sub UpdateOfARowChangedInTheDatabaseMeanwhileRaisesDBConcurrencyException()
        Dim products As AdventureWorksDataSet.ProductDataTable = adapter.GetData()
        ' The ListPrice changes in the database but not in the filled row, so the Update command's
        ' check of original values matches no row.
        Database.Scalar("UPDATE Production.Product SET ListPrice = @p0 WHERE ProductID = @p1", 3000D, 2)
        products.FindByProductID(2).Name = "Stale"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(products))
        ' The failed update leaves the stored name untouched.
        Assert.Equal("Mountain-100 Silver, 38", Name(2))
    End Sub

    ' Optional columns go in as NULL, come back as NULL, and are matched again through the
    ' IsNull_ branches of the Update and Delete commands.
    <Fact>
    Public Sub DirectInsertUpdateAndDeleteTakeNullsAndReturnTheRowsAffected()
        Dim rowguid As Guid = Guid.NewGuid()
        Dim modified As New Date(2014, 2, 8)
        ' The arguments follow the table's column order; Nothing stands for each optional column,
        ' and the subcategory 3 lets GetData return the new row.
        Assert.Equal(1, adapter.Insert("LL Crankarm", "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, 3, Nothing, SellStart, Nothing, Nothing, rowguid, modified))
        Dim inserted As AdventureWorksDataSet.ProductRow = adapter.GetData().FindByProductID(6)
        Assert.True(inserted.IsColorNull() AndAlso inserted.IsSizeNull() AndAlso inserted.IsWeightNull() AndAlso inserted.IsProductModelIDNull() AndAlso inserted.IsSellEndDateNull() AndAlso inserted.IsDiscontinuedDateNull())

        ' The first 24 arguments are the new values, which drop the subcategory to Nothing; the
        ' next group must equal the stored row, or no row matches.
        Assert.Equal(1, adapter.Update("LL Crankarm, Black", "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, SellStart, Nothing, Nothing, rowguid, modified,
                                       6, "LL Crankarm", "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, 3, Nothing, SellStart, Nothing, Nothing, rowguid, modified, 6))
        ' The original values passed here are the updated ones, including the null subcategory.
        Assert.Equal(1, adapter.Delete(6, "LL Crankarm, Black", "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, SellStart, Nothing, Nothing, rowguid, modified))
        Assert.Null(Name(6))
        ' The row is already gone, so the same call matches nothing and returns 0 rather than
        ' throwing.
        Assert.Equal(0, adapter.Delete(6, "LL Crankarm, Black", "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, SellStart, Nothing, Nothing, rowguid, modified))
    End Sub

    <Fact>
    Public Sub NothingWhereTheTableAllowsNoNullThrowsBeforeAnyDatabaseCall()
        Dim modified As New Date(2014, 2, 8)
        ' ParamName shows which argument was refused before any command ran.
        Assert.Equal("Name", Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, "CA-5965", False, False, Nothing, 500, 375, 0D, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, 3, Nothing, SellStart, Nothing, Nothing, Guid.NewGuid(), modified)).ParamName)
        Assert.Equal("Original_ProductNumber", Assert.Throws(Of ArgumentNullException)(Function() adapter.Delete(2, "Mountain-100 Silver, 38", Nothing, True, True, "Silver", 100, 75, 1912.1544D, 3399.99D, "38", "CM", "LB", 20.35D, 4, "M", "H", "U", 1, 19, SellStart, Nothing, Nothing, Guid.NewGuid(), modified)).ParamName)
        ' The count is still five, so neither refused call wrote anything.
        Assert.Equal(5, CInt(Database.Scalar("SELECT COUNT(*) FROM Production.Product")))
    End Sub
End Class
