<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ProductIDLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim ProductNumberLabel As System.Windows.Forms.Label
        Dim ProductSubcategoryIDLabel As System.Windows.Forms.Label
        Dim ProductModelIDLabel As System.Windows.Forms.Label
        Dim SellStartDateLabel As System.Windows.Forms.Label
        Dim ProductCategoryLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AdventureWorksDataSet = New testAW.AdventureWorksDataSet
        Me.ProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductTableAdapter = New testAW.AdventureWorksDataSetTableAdapters.ProductTableAdapter
        Me.ProductBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ProductBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ProductIDTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.ProductNumberTextBox = New System.Windows.Forms.TextBox
        Me.ProductSubcategoryIDComboBox = New System.Windows.Forms.ComboBox
        Me.ProductSubcategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductModelIDTextBox = New System.Windows.Forms.TextBox
        Me.SellStartDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ProductCategoryComboBox = New System.Windows.Forms.ComboBox
        Me.ProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductSubcategoryTableAdapter = New testAW.AdventureWorksDataSetTableAdapters.ProductSubcategoryTableAdapter
        Me.ProductCategoryTableAdapter = New testAW.AdventureWorksDataSetTableAdapters.ProductCategoryTableAdapter
        Me.PreviousButton = New System.Windows.Forms.Button
        Me.NextButton = New System.Windows.Forms.Button
        Me.PositionTextBox = New System.Windows.Forms.TextBox
        Me.SubcategoryPositionLabel = New System.Windows.Forms.Label
        ProductIDLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        ProductNumberLabel = New System.Windows.Forms.Label
        ProductSubcategoryIDLabel = New System.Windows.Forms.Label
        ProductModelIDLabel = New System.Windows.Forms.Label
        SellStartDateLabel = New System.Windows.Forms.Label
        ProductCategoryLabel = New System.Windows.Forms.Label
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductBindingNavigator.SuspendLayout()
        CType(Me.ProductSubcategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductIDLabel
        '
        ProductIDLabel.AutoSize = True
        ProductIDLabel.Location = New System.Drawing.Point(47, 35)
        ProductIDLabel.Name = "ProductIDLabel"
        ProductIDLabel.Size = New System.Drawing.Size(61, 13)
        ProductIDLabel.TabIndex = 1
        ProductIDLabel.Text = "Product ID:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(47, 61)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 3
        NameLabel.Text = "Name:"
        '
        'ProductNumberLabel
        '
        ProductNumberLabel.AutoSize = True
        ProductNumberLabel.Location = New System.Drawing.Point(47, 87)
        ProductNumberLabel.Name = "ProductNumberLabel"
        ProductNumberLabel.Size = New System.Drawing.Size(87, 13)
        ProductNumberLabel.TabIndex = 5
        ProductNumberLabel.Text = "Product Number:"
        '
        'ProductSubcategoryIDLabel
        '
        ProductSubcategoryIDLabel.AutoSize = True
        ProductSubcategoryIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProductSubcategoryIDLabel.Location = New System.Drawing.Point(47, 140)
        ProductSubcategoryIDLabel.Name = "ProductSubcategoryIDLabel"
        ProductSubcategoryIDLabel.Size = New System.Drawing.Size(130, 13)
        ProductSubcategoryIDLabel.TabIndex = 33
        ProductSubcategoryIDLabel.Text = "Product Subcategory:"
        '
        'ProductModelIDLabel
        '
        ProductModelIDLabel.AutoSize = True
        ProductModelIDLabel.Location = New System.Drawing.Point(47, 167)
        ProductModelIDLabel.Name = "ProductModelIDLabel"
        ProductModelIDLabel.Size = New System.Drawing.Size(93, 13)
        ProductModelIDLabel.TabIndex = 35
        ProductModelIDLabel.Text = "Product Model ID:"
        '
        'SellStartDateLabel
        '
        SellStartDateLabel.AutoSize = True
        SellStartDateLabel.Location = New System.Drawing.Point(47, 194)
        SellStartDateLabel.Name = "SellStartDateLabel"
        SellStartDateLabel.Size = New System.Drawing.Size(78, 13)
        SellStartDateLabel.TabIndex = 37
        SellStartDateLabel.Text = "Sell Start Date:"
        '
        'ProductCategoryLabel
        '
        ProductCategoryLabel.AutoSize = True
        ProductCategoryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProductCategoryLabel.Location = New System.Drawing.Point(47, 113)
        ProductCategoryLabel.Name = "ProductCategoryLabel"
        ProductCategoryLabel.Size = New System.Drawing.Size(109, 13)
        ProductCategoryLabel.TabIndex = 47
        ProductCategoryLabel.Text = "Product Category:"
        '
        'AdventureWorksDataSet
        '
        Me.AdventureWorksDataSet.DataSetName = "AdventureWorksDataSet"
        Me.AdventureWorksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductBindingSource
        '
        Me.ProductBindingSource.DataMember = "Product"
        Me.ProductBindingSource.DataSource = Me.AdventureWorksDataSet
        '
        'ProductTableAdapter
        '
        Me.ProductTableAdapter.ClearBeforeFill = True
        '
        'ProductBindingNavigator
        '
        Me.ProductBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProductBindingNavigator.BindingSource = Me.ProductBindingSource
        Me.ProductBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProductBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProductBindingNavigatorSaveItem})
        Me.ProductBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProductBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductBindingNavigator.Name = "ProductBindingNavigator"
        Me.ProductBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductBindingNavigator.Size = New System.Drawing.Size(535, 25)
        Me.ProductBindingNavigator.TabIndex = 0
        Me.ProductBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ProductBindingNavigatorSaveItem
        '
        Me.ProductBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProductBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProductBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProductBindingNavigatorSaveItem.Name = "ProductBindingNavigatorSaveItem"
        Me.ProductBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProductBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ProductIDTextBox
        '
        Me.ProductIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "ProductID", True))
        Me.ProductIDTextBox.Location = New System.Drawing.Point(191, 32)
        Me.ProductIDTextBox.Name = "ProductIDTextBox"
        Me.ProductIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProductIDTextBox.TabIndex = 2
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(191, 58)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 4
        '
        'ProductNumberTextBox
        '
        Me.ProductNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "ProductNumber", True))
        Me.ProductNumberTextBox.Location = New System.Drawing.Point(191, 84)
        Me.ProductNumberTextBox.Name = "ProductNumberTextBox"
        Me.ProductNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProductNumberTextBox.TabIndex = 6
        '
        'ProductSubcategoryIDComboBox
        '
        Me.ProductSubcategoryIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductSubcategoryBindingSource, "Name", True))
        Me.ProductSubcategoryIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductBindingSource, "ProductSubcategoryID", True))
        Me.ProductSubcategoryIDComboBox.DataSource = Me.ProductSubcategoryBindingSource
        Me.ProductSubcategoryIDComboBox.DisplayMember = "Name"
        Me.ProductSubcategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProductSubcategoryIDComboBox.FormattingEnabled = True
        Me.ProductSubcategoryIDComboBox.Location = New System.Drawing.Point(191, 137)
        Me.ProductSubcategoryIDComboBox.Name = "ProductSubcategoryIDComboBox"
        Me.ProductSubcategoryIDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ProductSubcategoryIDComboBox.TabIndex = 34
        Me.ProductSubcategoryIDComboBox.ValueMember = "ProductSubcategoryID"
        '
        'ProductSubcategoryBindingSource
        '
        Me.ProductSubcategoryBindingSource.DataMember = "ProductSubcategory"
        Me.ProductSubcategoryBindingSource.DataSource = Me.AdventureWorksDataSet
        '
        'ProductModelIDTextBox
        '
        Me.ProductModelIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductBindingSource, "ProductModelID", True))
        Me.ProductModelIDTextBox.Location = New System.Drawing.Point(191, 164)
        Me.ProductModelIDTextBox.Name = "ProductModelIDTextBox"
        Me.ProductModelIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProductModelIDTextBox.TabIndex = 36
        '
        'SellStartDateDateTimePicker
        '
        Me.SellStartDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductBindingSource, "SellStartDate", True))
        Me.SellStartDateDateTimePicker.Location = New System.Drawing.Point(191, 190)
        Me.SellStartDateDateTimePicker.Name = "SellStartDateDateTimePicker"
        Me.SellStartDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.SellStartDateDateTimePicker.TabIndex = 38
        '
        'ProductCategoryComboBox
        '
        Me.ProductCategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductSubcategoryBindingSource, "ProductCategoryID", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ProductCategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductCategoryBindingSource, "Name", True))
        Me.ProductCategoryComboBox.DataSource = Me.ProductCategoryBindingSource
        Me.ProductCategoryComboBox.DisplayMember = "Name"
        Me.ProductCategoryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProductCategoryComboBox.FormattingEnabled = True
        Me.ProductCategoryComboBox.Location = New System.Drawing.Point(191, 110)
        Me.ProductCategoryComboBox.Name = "ProductCategoryComboBox"
        Me.ProductCategoryComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ProductCategoryComboBox.TabIndex = 48
        Me.ProductCategoryComboBox.ValueMember = "ProductCategoryID"
        '
        'ProductCategoryBindingSource
        '
        Me.ProductCategoryBindingSource.DataMember = "ProductCategory"
        Me.ProductCategoryBindingSource.DataSource = Me.AdventureWorksDataSet
        '
        'ProductSubcategoryTableAdapter
        '
        Me.ProductSubcategoryTableAdapter.ClearBeforeFill = True
        '
        'ProductCategoryTableAdapter
        '
        Me.ProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'PreviousButton
        '
        Me.PreviousButton.Location = New System.Drawing.Point(33, 252)
        Me.PreviousButton.Name = "PreviousButton"
        Me.PreviousButton.Size = New System.Drawing.Size(75, 23)
        Me.PreviousButton.TabIndex = 49
        Me.PreviousButton.Text = "<"
        Me.PreviousButton.UseVisualStyleBackColor = True
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(126, 252)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(75, 23)
        Me.NextButton.TabIndex = 50
        Me.NextButton.Text = ">"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'PositionTextBox
        '
        Me.PositionTextBox.Location = New System.Drawing.Point(33, 226)
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.ReadOnly = True
        Me.PositionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PositionTextBox.TabIndex = 51
        '
        'SubcategoryPositionLabel
        '
        Me.SubcategoryPositionLabel.AutoSize = True
        Me.SubcategoryPositionLabel.Location = New System.Drawing.Point(294, 226)
        Me.SubcategoryPositionLabel.Name = "SubcategoryPositionLabel"
        Me.SubcategoryPositionLabel.Size = New System.Drawing.Size(39, 13)
        Me.SubcategoryPositionLabel.TabIndex = 52
        Me.SubcategoryPositionLabel.Text = "Label2"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 384)
        Me.Controls.Add(Me.SubcategoryPositionLabel)
        Me.Controls.Add(Me.PositionTextBox)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.PreviousButton)
        Me.Controls.Add(ProductCategoryLabel)
        Me.Controls.Add(Me.ProductCategoryComboBox)
        Me.Controls.Add(ProductIDLabel)
        Me.Controls.Add(Me.ProductIDTextBox)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(ProductNumberLabel)
        Me.Controls.Add(Me.ProductNumberTextBox)
        Me.Controls.Add(ProductSubcategoryIDLabel)
        Me.Controls.Add(Me.ProductSubcategoryIDComboBox)
        Me.Controls.Add(ProductModelIDLabel)
        Me.Controls.Add(Me.ProductModelIDTextBox)
        Me.Controls.Add(SellStartDateLabel)
        Me.Controls.Add(Me.SellStartDateDateTimePicker)
        Me.Controls.Add(Me.ProductBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductBindingNavigator.ResumeLayout(False)
        Me.ProductBindingNavigator.PerformLayout()
        CType(Me.ProductSubcategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AdventureWorksDataSet As testAW.AdventureWorksDataSet
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductTableAdapter As testAW.AdventureWorksDataSetTableAdapters.ProductTableAdapter
    Friend WithEvents ProductBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProductIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductSubcategoryIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProductModelIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SellStartDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProductCategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProductSubcategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductSubcategoryTableAdapter As testAW.AdventureWorksDataSetTableAdapters.ProductSubcategoryTableAdapter
    Friend WithEvents ProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductCategoryTableAdapter As testAW.AdventureWorksDataSetTableAdapters.ProductCategoryTableAdapter
    Friend WithEvents PreviousButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubcategoryPositionLabel As System.Windows.Forms.Label

End Class
