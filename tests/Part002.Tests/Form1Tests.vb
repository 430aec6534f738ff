' Part 002's main window, created and shown as the program does, against the SQL Server stand-in.
' Each test starts from the seed: products 2 to 5 have a subcategory and are shown in that order.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        Database.Reseed()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Shared Function Name(ByVal productID As Integer) As Object
        Return Database.Scalar("SELECT Name FROM Production.Product WHERE ProductID = @p0", productID)
    End Function

    ' Types into a box and leaves it, as a user does: Mono's Windows Forms writes a box to its row
    ' when focus leaves it, since its ContainerControl.Validate, which Save calls, does nothing.
    Private Sub Type(ByVal box As Control, ByVal text As String)
        form.ActiveControl = box
        box.Text = text
        form.ActiveControl = form.PositionTextBox
    End Sub

    <Fact>
    Public Sub LoadShowsTheFirstProductWithItsSubcategoryAndCategory()
        Assert.Equal("2", form.ProductIDTextBox.Text)
        Assert.Equal("Mountain-100 Silver, 38", form.NameTextBox.Text)
        Assert.Equal("BK-M82S-38", form.ProductNumberTextBox.Text)
        Assert.Equal("1", form.PositionTextBox.Text)
        Assert.Equal("of 4", form.BindingNavigatorCountItem.Text)
        Assert.Equal("Mountain Bikes", form.ProductSubcategoryIDComboBox.Text)
        Assert.Equal("Bikes", form.ProductCategoryComboBox.Text)
    End Sub

    <Fact>
    Public Sub NextAndPreviousButtonsMoveThroughTheProductsAndStopAtTheEnds()
        form.NextButton.PerformClick()
        Assert.Equal("2", form.PositionTextBox.Text)
        Assert.Equal("Road-150 Red, 62", form.NameTextBox.Text)
        Assert.Equal("1", form.SubcategoryPositionLabel.Text)
        form.NextButton.PerformClick()
        Assert.Equal("HL Road Handlebars", form.NameTextBox.Text)
        Assert.Equal("2", form.SubcategoryPositionLabel.Text)
        Assert.Equal("Components", form.ProductCategoryComboBox.Text)
        form.NextButton.PerformClick()
        form.NextButton.PerformClick()
        Assert.Equal("4", form.PositionTextBox.Text)
        Assert.Equal("Mountain-200 Black, 42", form.NameTextBox.Text)
        Assert.Equal("0", form.SubcategoryPositionLabel.Text)

        form.PreviousButton.PerformClick()
        Assert.Equal("3", form.PositionTextBox.Text)
        Assert.Equal("HL Road Handlebars", form.NameTextBox.Text)
        form.PreviousButton.PerformClick()
        form.PreviousButton.PerformClick()
        form.PreviousButton.PerformClick()
        Assert.Equal("1", form.PositionTextBox.Text)
        Assert.Equal("Mountain-100 Silver, 38", form.NameTextBox.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesAnEditedName()
        Type(form.NameTextBox, "Mountain-100 Silver, 40")
        form.ProductBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Mountain-100 Silver, 40", Name(2))
    End Sub

    <Fact>
    Public Sub SaveRemovesAProductDeletedWithTheNavigator()
        form.NextButton.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("of 3", form.BindingNavigatorCountItem.Text)
        form.ProductBindingNavigatorSaveItem.PerformClick()
        Assert.Null(Name(3))
        Assert.Equal("Mountain-100 Silver, 38", Name(2))
    End Sub

    <Fact>
    Public Sub SaveOfAProductChangedInTheDatabaseMeanwhileRaisesDBConcurrencyExceptionAndWritesNothing()
        Database.Scalar("UPDATE Production.Product SET ListPrice = @p0 WHERE ProductID = @p1", 3000D, 2)
        Type(form.NameTextBox, "Stale")
        Assert.Throws(Of DBConcurrencyException)(Sub() form.ProductBindingNavigatorSaveItem.PerformClick())
        Assert.Equal("Mountain-100 Silver, 38", Name(2))
    End Sub

    ' Text typed into the category and subcategory boxes, which names no entry of their lists,
    ' neither empties the product's subcategory nor renames the category or subcategory shown.
    <Fact>
    Public Sub TextTypedIntoTheListBoxesChangesNeitherTheProductNorItsCategoryAndSubcategory()
        Type(form.ProductSubcategoryIDComboBox, "Road")
        Type(form.ProductCategoryComboBox, "Bikez")
        form.ProductBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1, CInt(Database.Scalar("SELECT ProductSubcategoryID FROM Production.Product WHERE ProductID = @p0", 2)))
        Assert.Equal("Mountain Bikes", form.AdventureWorksDataSet.ProductSubcategory.FindByProductSubcategoryID(1).Name)
        Assert.Equal("Bikes", form.AdventureWorksDataSet.ProductCategory.FindByProductCategoryID(1).Name)
    End Sub

    ' A product's category is its subcategory's: a category picked in the list moves no
    ' subcategory, so the next product of the same subcategory still shows its own category.
    <Fact>
    Public Sub APickedCategoryLeavesTheSubcategoryInItsCategory()
        form.ActiveControl = form.ProductCategoryComboBox
        form.ProductCategoryComboBox.SelectedValue = 2
        form.ActiveControl = form.PositionTextBox
        form.NextButton.PerformClick()
        form.NextButton.PerformClick()
        form.NextButton.PerformClick()
        Assert.Equal("Mountain-200 Black, 42", form.NameTextBox.Text)
        Assert.Equal("Bikes", form.ProductCategoryComboBox.Text)
    End Sub

    ' The form has no fields for MakeFlag, SafetyStockLevel and the other required columns.
    <Fact>
    Public Sub ANewProductWithoutTheRequiredColumnsIsRefusedAndNothingIsWritten()
        form.BindingNavigatorAddNewItem.PerformClick()
        ' Mono's BindingSource.AddNew stays on the current product, so the user moves to the new
        ' one, the last; on the way Mono's binding of its empty Sell Start Date throws
        ' InvalidCastException.
        Record.Exception(Sub() form.BindingNavigatorMoveLastItem.PerformClick())
        Assert.Equal("5", form.BindingNavigatorPositionItem.Text)
        Assert.Equal("", form.NameTextBox.Text)
        Type(form.NameTextBox, "Touring-1000 Blue, 46")
        Type(form.ProductNumberTextBox, "BK-T79U-46")
        Assert.Throws(Of NoNullAllowedException)(Sub() form.ProductBindingNavigatorSaveItem.PerformClick())
        Assert.Equal(5, CInt(Database.Scalar("SELECT COUNT(*) FROM Production.Product")))
    End Sub
End Class
