''' <summary>
''' Loads product, category and subcategory data into a dataset on startup, lets the user step
''' through products with previous and next buttons, and saves edited products back through the
''' table adapter; after loading and each move it shows the product's 1-based position and the
''' subcategory binding's raw position.
''' </summary>
Public Class Form1


    Private Sub ProductBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending edit into the row first, so Update sends it too.
        Me.Validate()
        Me.ProductBindingSource.EndEdit()
        Me.ProductTableAdapter.Update(Me.AdventureWorksDataSet.Product)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductCategoryTableAdapter.Fill(Me.AdventureWorksDataSet.ProductCategory)
        Me.ProductSubcategoryTableAdapter.Fill(Me.AdventureWorksDataSet.ProductSubcategory)
        Me.ProductTableAdapter.Fill(Me.AdventureWorksDataSet.Product)

        PositionTextBox.Text = GetCurrentBindingPosition()

        UpdateSubCatPositionText()

    End Sub

    Private Function GetCurrentBindingPosition() As Integer
        ' Position is zero-based, so the first row shows 1; an empty list gives -1, shown as 0.
        Return Me.ProductBindingSource.Position + 1
    End Function

    Private Sub PreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        ' At the first row MovePrevious stays put, so the text keeps showing 1.
        ProductBindingSource.MovePrevious()
        PositionTextBox.Text = GetCurrentBindingPosition()
        UpdateSubCatPositionText()
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ProductBindingSource.MoveNext()
        PositionTextBox.Text = GetCurrentBindingPosition()
        UpdateSubCatPositionText()
    End Sub

    Private Sub UpdateSubCatPositionText()

        ' Unlike the product position, this stays zero-based.
        SubcategoryPositionLabel.Text = ProductSubcategoryBindingSource.Position

    End Sub
End Class
