' Moves rows of the Production.Product table between the database and the typed Product table of
' AdventureWorksDataSet. The adapter, the connection and the command array are each built on first
' use through their properties, and every command is bound to one shared connection, so assigning
' Connection re-points all of them. Fill and GetData run the single SELECT in the command array.
' The Update overloads that take tables or rows let the adapter pick the INSERT, UPDATE or DELETE
' command by row state. Insert, Update and Delete with column arguments fill those same commands'
' parameters by position and run them once, and updates and deletes match every original column
' value to detect concurrent changes.
Option Strict Off
Option Explicit On

Namespace AdventureWorksDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProductTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Data adapter holding the table mapping and the INSERT, UPDATE and DELETE commands. It
        ''' stays Nothing until the Adapter property first runs InitAdapter, so code in the class
        ''' reads it through Adapter rather than through this field. Its SelectCommand is not set at
        ''' build time; Fill and GetData assign it from the command array on each call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by every command. InitConnection creates it from the application
        ''' setting on the first read of Connection, or the Connection setter replaces it. It is
        ''' never opened when built: the adapter opens it for Fill and Update, and the Insert,
        ''' Update and Delete methods open it themselves when it is closed.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Select commands used by Fill and GetData, addressed by position. InitCommandCollection
        ''' builds it with exactly one entry, so index 0 is the only valid slot.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to true before any other
        ''' member can run.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only sets ClearBeforeFill. The connection, the adapter and the commands stay unbuilt, so
        ''' creating the component reads no settings and touches no database until a member first
        ''' needs them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Set through the property rather than the field; with the default of true, a first
            ' Fill never mixes old rows with newly read ones.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creates the adapter on first access. Every member that needs the adapter goes through
        ''' here, so the lazy setup cannot be skipped. The DebuggerNonUserCode attribute on this
        ''' member and the others makes the debugger step over them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' InitAdapter assigns _adapter at its start and then reads Connection. It never
                ' comes back through this property, so the lazy creation cannot recurse.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can read or swap the connection. Reading it
        ''' builds a connection from settings the first time. Writing it stores the new connection
        ''' and copies it onto every existing command, so no command keeps pointing at the old one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first read creates an unopened connection from settings. Later reads return
                ' that same object, which all commands share.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the adapter is touched. If the adapter does not exist
                ' yet, reading Adapter below runs InitAdapter, which takes Me.Connection and so
                ' already receives the new value.
                Me._connection = value
                ' Each adapter command is re-pointed only if it exists. InitAdapter creates all
                ' three, so after the Adapter read above these checks pass. The adapter's
                ' SelectCommand is not handled here because it is one of the array commands that
                ' the loop below updates.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the select array if needed, so the loop also
                ' covers a command created just now. With the single entry the loop body runs
                ' once, for i = 0.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived adapter can reach the select commands. InitCommandCollection
        ''' builds the array on first read and binds each command to Connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first read. InitCommandCollection reads Connection, so this read may
                ' create the connection as well.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Chooses whether Fill empties the target table first. When true, which is the default,
        ''' the table holds only the freshly read rows afterwards. When false, the read rows are
        ''' merged into what the table already holds: they are matched by primary key where the
        ''' table defines one and appended otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            ' The mapping tells the adapter that rows of the first result set, which it names
            ' 'Table', belong to the data set table named Product. Each column maps to a column of
            ' the same name, so renaming a column on either side needs a matching change here.
            ' Parameters bound by SourceColumn during Update rely on the same names.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Product"
            tableMapping.ColumnMappings.Add("ProductID", "ProductID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("ProductNumber", "ProductNumber")
            tableMapping.ColumnMappings.Add("MakeFlag", "MakeFlag")
            tableMapping.ColumnMappings.Add("FinishedGoodsFlag", "FinishedGoodsFlag")
            tableMapping.ColumnMappings.Add("Color", "Color")
            tableMapping.ColumnMappings.Add("SafetyStockLevel", "SafetyStockLevel")
            tableMapping.ColumnMappings.Add("ReorderPoint", "ReorderPoint")
            tableMapping.ColumnMappings.Add("StandardCost", "StandardCost")
            tableMapping.ColumnMappings.Add("ListPrice", "ListPrice")
            tableMapping.ColumnMappings.Add("Size", "Size")
            tableMapping.ColumnMappings.Add("SizeUnitMeasureCode", "SizeUnitMeasureCode")
            tableMapping.ColumnMappings.Add("WeightUnitMeasureCode", "WeightUnitMeasureCode")
            tableMapping.ColumnMappings.Add("Weight", "Weight")
            tableMapping.ColumnMappings.Add("DaysToManufacture", "DaysToManufacture")
            tableMapping.ColumnMappings.Add("ProductLine", "ProductLine")
            tableMapping.ColumnMappings.Add("Class", "Class")
            tableMapping.ColumnMappings.Add("Style", "Style")
            tableMapping.ColumnMappings.Add("ProductSubcategoryID", "ProductSubcategoryID")
            tableMapping.ColumnMappings.Add("ProductModelID", "ProductModelID")
            tableMapping.ColumnMappings.Add("SellStartDate", "SellStartDate")
            tableMapping.ColumnMappings.Add("SellEndDate", "SellEndDate")
            tableMapping.ColumnMappings.Add("DiscontinuedDate", "DiscontinuedDate")
            tableMapping.ColumnMappings.Add("rowguid", "rowguid")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            ' Registering the mapping lets Fill and Update route rows between 'Table' and Product
            ' without the caller naming the table.
            Me._adapter.TableMappings.Add(tableMapping)
            ' DELETE command, used by the adapter for rows in Deleted state and by the Delete
            ' method below.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            ' Binding through Me.Connection rather than the field makes sure the connection exists
            ' before the command is given it.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The WHERE clause requires every column to still hold its original value. A row that
            ' someone else changed or removed since it was read matches nothing, and the statement
            ' affects 0 rows. Columns that allow NULL use a pair of parameters, because SQL '=' is
            ' never true against NULL. When @IsNull_X is 1 the test becomes '[X] IS NULL'; when it
            ' is 0 only the equality can match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Production].[Product] WHERE (([ProductID] = @Original_ProductID) A"& _ 
                "ND ([Name] = @Original_Name) AND ([ProductNumber] = @Original_ProductNumber) AN"& _ 
                "D ([MakeFlag] = @Original_MakeFlag) AND ([FinishedGoodsFlag] = @Original_Finishe"& _ 
                "dGoodsFlag) AND ((@IsNull_Color = 1 AND [Color] IS NULL) OR ([Color] = @Origina"& _ 
                "l_Color)) AND ([SafetyStockLevel] = @Original_SafetyStockLevel) AND ([ReorderPoi"& _ 
                "nt] = @Original_ReorderPoint) AND ([StandardCost] = @Original_StandardCost) AND "& _ 
                "([ListPrice] = @Original_ListPrice) AND ((@IsNull_Size = 1 AND [Size] IS NULL) O"& _ 
                "R ([Size] = @Original_Size)) AND ((@IsNull_SizeUnitMeasureCode = 1 AND [SizeUnit"& _ 
                "MeasureCode] IS NULL) OR ([SizeUnitMeasureCode] = @Original_SizeUnitMeasureCode)"& _ 
                ") AND ((@IsNull_WeightUnitMeasureCode = 1 AND [WeightUnitMeasureCode] IS NULL) O"& _ 
                "R ([WeightUnitMeasureCode] = @Original_WeightUnitMeasureCode)) AND ((@IsNull_Wei"& _ 
                "ght = 1 AND [Weight] IS NULL) OR ([Weight] = @Original_Weight)) AND ([DaysToManu"& _ 
                "facture] = @Original_DaysToManufacture) AND ((@IsNull_ProductLine = 1 AND [Produ"& _ 
                "ctLine] IS NULL) OR ([ProductLine] = @Original_ProductLine)) AND ((@IsNull_Class"& _ 
                " = 1 AND [Class] IS NULL) OR ([Class] = @Original_Class)) AND ((@IsNull_Style = "& _ 
                "1 AND [Style] IS NULL) OR ([Style] = @Original_Style)) AND ((@IsNull_ProductSubc"& _ 
                "ategoryID = 1 AND [ProductSubcategoryID] IS NULL) OR ([ProductSubcategoryID] = @"& _ 
                "Original_ProductSubcategoryID)) AND ((@IsNull_ProductModelID = 1 AND [ProductMod"& _ 
                "elID] IS NULL) OR ([ProductModelID] = @Original_ProductModelID)) AND ([SellStart"& _ 
                "Date] = @Original_SellStartDate) AND ((@IsNull_SellEndDate = 1 AND [SellEndDate]"& _ 
                " IS NULL) OR ([SellEndDate] = @Original_SellEndDate)) AND ((@IsNull_Discontinued"& _ 
                "Date = 1 AND [DiscontinuedDate] IS NULL) OR ([DiscontinuedDate] = @Original_Disc"& _ 
                "ontinuedDate)) AND ([rowguid] = @Original_rowguid) AND ([ModifiedDate] = @Origin"& _ 
                "al_ModifiedDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters read the Original version of their SourceColumn. When the adapter deletes
            ' a row, it sends the values the row had when it was loaded, not any later edits. A
            ' size of 0 lets the provider infer the length from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MakeFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MakeFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FinishedGoodsFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinishedGoodsFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument is sourceColumnNullMapping. When the adapter binds this parameter
            ' from a row, it sends 1 if the original Color is DBNull and 0 otherwise, not the
            ' column value. That flag drives the IS NULL branch of the WHERE clause. The Delete
            ' method sets the same flag by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Color", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafetyStockLevel", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafetyStockLevel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReorderPoint", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StandardCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StandardCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Size", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Size", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SizeUnitMeasureCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SizeUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WeightUnitMeasureCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WeightUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Weight", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weight", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Precision 8 and scale 2 describe a decimal(8,2) value: eight digits in all, two of
            ' them after the point, so the largest value is 999999.99. The same settings are
            ' repeated on the insert and update Weight parameters.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Weight", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 2, "Weight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DaysToManufacture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DaysToManufacture", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductLine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductLine", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Class", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Style", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Style", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SellEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscontinuedDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscontinuedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' INSERT command, used by the adapter for rows in Added state and by the Insert method
            ' below.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' ProductID is left out of the column list because the server assigns it. The trailing
            ' SELECT reads the new row back by SCOPE_IDENTITY(), the identity value produced in
            ' this same scope. When the adapter runs this for an added row, the returned values
            ' are copied into the DataRow, so its ProductID becomes the server's number. The CR LF
            ' pair only separates the two statements.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Production].[Product] ([Name], [ProductNumber], [MakeFlag], [Finish"& _ 
                "edGoodsFlag], [Color], [SafetyStockLevel], [ReorderPoint], [StandardCost], [List"& _ 
                "Price], [Size], [SizeUnitMeasureCode], [WeightUnitMeasureCode], [Weight], [DaysT"& _ 
                "oManufacture], [ProductLine], [Class], [Style], [ProductSubcategoryID], [Product"& _ 
                "ModelID], [SellStartDate], [SellEndDate], [DiscontinuedDate], [rowguid], [Modifi"& _ 
                "edDate]) VALUES (@Name, @ProductNumber, @MakeFlag, @FinishedGoodsFlag, @Color, @"& _ 
                "SafetyStockLevel, @ReorderPoint, @StandardCost, @ListPrice, @Size, @SizeUnitMeas"& _ 
                "ureCode, @WeightUnitMeasureCode, @Weight, @DaysToManufacture, @ProductLine, @Cla"& _ 
                "ss, @Style, @ProductSubcategoryID, @ProductModelID, @SellStartDate, @SellEndDate"& _ 
                ", @DiscontinuedDate, @rowguid, @ModifiedDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ProductID, Name, ProductNumber, MakeFlag, Finis"& _ 
                "hedGoodsFlag, Color, SafetyStockLevel, ReorderPoint, StandardCost, ListPrice, Si"& _ 
                "ze, SizeUnitMeasureCode, WeightUnitMeasureCode, Weight, DaysToManufacture, Produ"& _ 
                "ctLine, Class, Style, ProductSubcategoryID, ProductModelID, SellStartDate, SellE"& _ 
                "ndDate, DiscontinuedDate, rowguid, ModifiedDate FROM Production.Product WHERE (P"& _ 
                "roductID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert and update value parameters read the Current version, that is, the row as
            ' edited. None of them maps nulls: a DBNull current value is sent as SQL NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MakeFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MakeFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinishedGoodsFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinishedGoodsFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Color, Size and the other columns that allow NULL are bound the same way as the
            ' required ones. For the direct Insert and Update methods, null handling is done in
            ' code by assigning DBNull.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafetyStockLevel", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafetyStockLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReorderPoint", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StandardCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StandardCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Size", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SizeUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeightUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Weight", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 2, "Weight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DaysToManufacture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DaysToManufacture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductLine", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Style", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscontinuedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' UPDATE command, used by the adapter for rows in Modified state and by the
            ' full-argument Update method below.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes every column except ProductID from current values. The WHERE clause
            ' repeats the delete's all-original-values test, so a concurrent change makes the
            ' statement affect 0 rows. The trailing SELECT re-reads the row by @ProductID, the
            ' current key. When the adapter runs the command, the DataRow is refreshed with the
            ' row as stored.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Production].[Product] SET [Name] = @Name, [ProductNumber] = @ProductNumb"& _ 
                "er, [MakeFlag] = @MakeFlag, [FinishedGoodsFlag] = @FinishedGoodsFlag, [Color] = "& _ 
                "@Color, [SafetyStockLevel] = @SafetyStockLevel, [ReorderPoint] = @ReorderPoint, "& _ 
                "[StandardCost] = @StandardCost, [ListPrice] = @ListPrice, [Size] = @Size, [SizeU"& _ 
                "nitMeasureCode] = @SizeUnitMeasureCode, [WeightUnitMeasureCode] = @WeightUnitMea"& _ 
                "sureCode, [Weight] = @Weight, [DaysToManufacture] = @DaysToManufacture, [Product"& _ 
                "Line] = @ProductLine, [Class] = @Class, [Style] = @Style, [ProductSubcategoryID]"& _ 
                " = @ProductSubcategoryID, [ProductModelID] = @ProductModelID, [SellStartDate] = "& _ 
                "@SellStartDate, [SellEndDate] = @SellEndDate, [DiscontinuedDate] = @Discontinued"& _ 
                "Date, [rowguid] = @rowguid, [ModifiedDate] = @ModifiedDate WHERE (([ProductID] "& _ 
                "= @Original_ProductID) AND ([Name] = @Original_Name) AND ([ProductNumber] = @Ori"& _ 
                "ginal_ProductNumber) AND ([MakeFlag] = @Original_MakeFlag) AND ([FinishedGoodsFl"& _ 
                "ag] = @Original_FinishedGoodsFlag) AND ((@IsNull_Color = 1 AND [Color] IS NULL) "& _ 
                "OR ([Color] = @Original_Color)) AND ([SafetyStockLevel] = @Original_SafetyStockL"& _ 
                "evel) AND ([ReorderPoint] = @Original_ReorderPoint) AND ([StandardCost] = @Origi"& _ 
                "nal_StandardCost) AND ([ListPrice] = @Original_ListPrice) AND ((@IsNull_Size = 1"& _ 
                " AND [Size] IS NULL) OR ([Size] = @Original_Size)) AND ((@IsNull_SizeUnitMeasure"& _ 
                "Code = 1 AND [SizeUnitMeasureCode] IS NULL) OR ([SizeUnitMeasureCode] = @Origina"& _ 
                "l_SizeUnitMeasureCode)) AND ((@IsNull_WeightUnitMeasureCode = 1 AND [WeightUnitM"& _ 
                "easureCode] IS NULL) OR ([WeightUnitMeasureCode] = @Original_WeightUnitMeasureCo"& _ 
                "de)) AND ((@IsNull_Weight = 1 AND [Weight] IS NULL) OR ([Weight] = @Original_Wei"& _ 
                "ght)) AND ([DaysToManufacture] = @Original_DaysToManufacture) AND ((@IsNull_Prod"& _ 
                "uctLine = 1 AND [ProductLine] IS NULL) OR ([ProductLine] = @Original_ProductLine"& _ 
                ")) AND ((@IsNull_Class = 1 AND [Class] IS NULL) OR ([Class] = @Original_Class)) "& _ 
                "AND ((@IsNull_Style = 1 AND [Style] IS NULL) OR ([Style] = @Original_Style)) AND"& _ 
                " ((@IsNull_ProductSubcategoryID = 1 AND [ProductSubcategoryID] IS NULL) OR ([Pro"& _ 
                "ductSubcategoryID] = @Original_ProductSubcategoryID)) AND ((@IsNull_ProductModel"& _ 
                "ID = 1 AND [ProductModelID] IS NULL) OR ([ProductModelID] = @Original_ProductMod"& _ 
                "elID)) AND ([SellStartDate] = @Original_SellStartDate) AND ((@IsNull_SellEndDate"& _ 
                " = 1 AND [SellEndDate] IS NULL) OR ([SellEndDate] = @Original_SellEndDate)) AND "& _ 
                "((@IsNull_DiscontinuedDate = 1 AND [DiscontinuedDate] IS NULL) OR ([Discontinued"& _ 
                "Date] = @Original_DiscontinuedDate)) AND ([rowguid] = @Original_rowguid) AND ([Mo"& _ 
                "difiedDate] = @Original_ModifiedDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Product"& _ 
                "ID, Name, ProductNumber, MakeFlag, FinishedGoodsFlag, Color, SafetyStockLevel, R"& _ 
                "eorderPoint, StandardCost, ListPrice, Size, SizeUnitMeasureCode, WeightUnitMeasu"& _ 
                "reCode, Weight, DaysToManufacture, ProductLine, Class, Style, ProductSubcategory"& _ 
                "ID, ProductModelID, SellStartDate, SellEndDate, DiscontinuedDate, rowguid, Modifi"& _ 
                "edDate FROM Production.Product WHERE (ProductID = @ProductID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 23 are the new values, in the same order as the insert parameters. That
            ' is why the Insert method and the full-argument Update method fill positions 0 to 23
            ' with identical code.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MakeFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MakeFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinishedGoodsFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinishedGoodsFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafetyStockLevel", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafetyStockLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReorderPoint", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StandardCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StandardCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Size", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SizeUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WeightUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Weight", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 2, "Weight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DaysToManufacture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DaysToManufacture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductLine", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Style", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscontinuedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Indexes 24 to 60 hold the original-value test. They line up, offset by 24, with
            ' delete parameters 0 to 36. For example, @IsNull_Color is index 5 in the delete
            ' command and 29 here, and @Original_ModifiedDate is 36 there and 60 here.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MakeFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MakeFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FinishedGoodsFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinishedGoodsFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Same null flag as in the delete command. The adapter sets it from the row's original
            ' Color, 1 for DBNull and 0 otherwise.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Color", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafetyStockLevel", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafetyStockLevel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReorderPoint", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StandardCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StandardCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Size", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Size", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Size", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SizeUnitMeasureCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SizeUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SizeUnitMeasureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WeightUnitMeasureCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WeightUnitMeasureCode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WeightUnitMeasureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Weight", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weight", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Weight", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 2, "Weight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DaysToManufacture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DaysToManufacture", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductLine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductLine", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductLine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Class", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Class", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Style", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Style", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Style", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductSubcategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductSubcategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductModelID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductModelID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SellEndDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellEndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscontinuedDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscontinuedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscontinuedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @ProductID, index 61, takes the Current key and is used only by the trailing SELECT.
            ' Its size of 4 matches the four bytes of an int.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the connection from the AdventureWorksConnectionString application setting
        ''' without opening it. To point the adapter at another database, change that setting or
        ''' assign Connection before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.testAW.My.MySettings.Default.AdventureWorksConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the select array. In VB, New SqlCommand(0) {} declares an upper bound of 0, which
        ''' gives one element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads all columns of Production.Product. The WHERE clause compares
            ' ProductSubcategoryID, so rows where that column is NULL never satisfy it and are
            ' never returned by Fill or GetData.
            Me._commandCollection(0).CommandText = "SELECT ProductID, Name, ProductNumber, MakeFlag, FinishedGoodsFlag, Color, Safet"& _ 
                "yStockLevel, ReorderPoint, StandardCost, ListPrice, Size, SizeUnitMeasureCode, W"& _ 
                "eightUnitMeasureCode, Weight, DaysToManufacture, ProductLine, Class, Style, Prod"& _ 
                "uctSubcategoryID, ProductModelID, SellStartDate, SellEndDate, DiscontinuedDate, "& _ 
                "rowguid, ModifiedDate FROM Production.Product WHERE ProductSubcategoryID > '' an"& _ 
                "d 1=1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the select results into a table the caller supplies and returns the number of rows
        ''' the adapter added or refreshed. The DataObjectMethod attribute marks it as the default
        ''' Fill method for data-source tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdventureWorksDataSet.ProductDataTable) As Integer
            ' SelectCommand is reassigned on every call rather than once. The adapter therefore
            ' always runs the first entry of the command array, even if something else set a
            ' different SelectCommand in between.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill true, the table is emptied first, which also discards any
            ' pending changes in it. The returned count then equals the number of rows now in the
            ' table. With it false, existing rows stay and the count covers only rows added or
            ' refreshed by this read.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards. If
            ' the caller left it open, it stays open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new Product table filled by the same select. ClearBeforeFill has no effect
        ''' here because the new table starts empty, and the row count from Fill is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdventureWorksDataSet.ProductDataTable
            ' Reassigned for the same reason as in Fill, so both methods always run the same
            ' query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdventureWorksDataSet.ProductDataTable = New AdventureWorksDataSet.ProductDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every pending change in the table to the database. The adapter runs the insert,
        ''' update or delete command for each Added, Modified or Deleted row and returns how many
        ''' rows it saved. If the update or delete of a row affects 0 rows, the concurrency test
        ''' found the row changed, and the adapter throws DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AdventureWorksDataSet.ProductDataTable) As Integer
            ' The adapter opens a closed connection for the whole batch and closes it afterwards.
            ' With default settings it stops at the first failing row, so earlier rows stay saved
            ' and later ones keep their pending changes.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Same as the table overload, but for the Product table inside a whole data set. The name
        ''' 'Product' selects that table, and other tables in the set are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AdventureWorksDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Product")
        End Function
        
        ''' <summary>
        ''' Saves one row by wrapping it in a one-element array for the array overload. The row's
        ''' RowState chooses the command, and an Unchanged row writes nothing and counts as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves only the given rows, each according to its RowState, and leaves other rows'
        ''' pending changes in place. Rows saved successfully have their changes accepted, so
        ''' passing them again does nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one product using values the caller supplies rather than a DataRow. It sets the
        ''' delete command's 37 parameters by position and runs the command directly. It returns the
        ''' number of rows affected: 1 when a row matched all the given original values, 0 when none
        ''' did. Unlike the adapter path, a 0 here raises no exception, so callers must check the
        ''' result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ProductID As Integer, ByVal Original_Name As String, ByVal Original_ProductNumber As String, ByVal Original_MakeFlag As Boolean, ByVal Original_FinishedGoodsFlag As Boolean, ByVal Original_Color As String, ByVal Original_SafetyStockLevel As Short, ByVal Original_ReorderPoint As Short, ByVal Original_StandardCost As Decimal, ByVal Original_ListPrice As Decimal, ByVal Original_Size As String, ByVal Original_SizeUnitMeasureCode As String, ByVal Original_WeightUnitMeasureCode As String, ByVal Original_Weight As Global.System.Nullable(Of Decimal), ByVal Original_DaysToManufacture As Integer, ByVal Original_ProductLine As String, ByVal Original_Class As String, ByVal Original_Style As String, ByVal Original_ProductSubcategoryID As Global.System.Nullable(Of Integer), ByVal Original_ProductModelID As Global.System.Nullable(Of Integer), ByVal Original_SellStartDate As Date, ByVal Original_SellEndDate As Global.System.Nullable(Of Date), ByVal Original_DiscontinuedDate As Global.System.Nullable(Of Date), ByVal Original_rowguid As System.Guid, ByVal Original_ModifiedDate As Date) As Integer
            ' Positions follow the order in InitAdapter: 0 is ProductID, 1 is Name, 2 is
            ' ProductNumber, and so on. These parameter objects belong to the shared delete
            ' command, so overlapping calls on one instance would overwrite each other's values.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ProductID,Integer)
            ' Name and ProductNumber have no NULL branch in the WHERE clause, so Nothing is
            ' rejected before the command runs. They are checked in order: when both are Nothing,
            ' the exception names Original_Name. An empty string is not Nothing and is sent as is.
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Name,String)
            End If
            If (Original_ProductNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProductNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ProductNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MakeFlag,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FinishedGoodsFlag,Boolean)
            ' Nullable string columns set a flag and a value together. With Original_Color =
            ' Nothing, the flag is 1 and the value is DBNull, so the WHERE term matches only a
            ' NULL Color. With Original_Color = 'Red', the flag is 0 and the value is 'Red', so
            ' only Color = 'Red' matches.
            If (Original_Color Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Color,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SafetyStockLevel,Short)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ReorderPoint,Short)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_StandardCost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ListPrice,Decimal)
            If (Original_Size Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Size,String)
            End If
            If (Original_SizeUnitMeasureCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SizeUnitMeasureCode,String)
            End If
            If (Original_WeightUnitMeasureCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_WeightUnitMeasureCode,String)
            End If
            ' Nullable value types are tested with HasValue, so the branches come in the opposite
            ' order to the string checks, but the pairing is the same. A value gives flag 0 plus
            ' the value; no value gives flag 1 plus DBNull.
            If (Original_Weight.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Weight.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_DaysToManufacture,Integer)
            If (Original_ProductLine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ProductLine,String)
            End If
            If (Original_Class Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Class,String)
            End If
            If (Original_Style Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Style,String)
            End If
            If (Original_ProductSubcategoryID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_ProductSubcategoryID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_ProductModelID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_ProductModelID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_SellStartDate,Date)
            If (Original_SellEndDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_SellEndDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscontinuedDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_DiscontinuedDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' rowguid, the start date and ModifiedDate are value types that always carry a value,
            ' so they need no null check and are compared with plain equality.
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_rowguid,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_ModifiedDate,Date)
            ' The prior state is saved so that the Finally block can restore it; the method leaves
            ' the connection as it found it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is a flag value, so the Open bit is tested with And. For a closed connection,
            ' Closed (0) And Open (1) gives 0, which differs from 1, so the connection is opened.
            ' An already open connection gives 1 and is reused as is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.  _
                        Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Try/Finally closes the connection again even when ExecuteNonQuery throws, for
            ' example on a constraint violation.
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closed only if it was closed on entry, so a caller who opened the connection to
                ' make several calls keeps it open between them.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one product from individual column values by filling the insert command's 24
        ''' parameters and running it. It returns the number of rows affected by the INSERT, 1 on
        ''' success. The trailing SELECT in the command text returns the new row, but
        ''' ExecuteNonQuery discards it, so this method does not give the caller the new ProductID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Name As String, ByVal ProductNumber As String, ByVal MakeFlag As Boolean, ByVal FinishedGoodsFlag As Boolean, ByVal Color As String, ByVal SafetyStockLevel As Short, ByVal ReorderPoint As Short, ByVal StandardCost As Decimal, ByVal ListPrice As Decimal, ByVal Size As String, ByVal SizeUnitMeasureCode As String, ByVal WeightUnitMeasureCode As String, ByVal Weight As Global.System.Nullable(Of Decimal), ByVal DaysToManufacture As Integer, ByVal ProductLine As String, ByVal _Class As String, ByVal Style As String, ByVal ProductSubcategoryID As Global.System.Nullable(Of Integer), ByVal ProductModelID As Global.System.Nullable(Of Integer), ByVal SellStartDate As Date, ByVal SellEndDate As Global.System.Nullable(Of Date), ByVal DiscontinuedDate As Global.System.Nullable(Of Date), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As Integer
            ' Name and ProductNumber reject Nothing with ArgumentNullException. Every other string
            ' or nullable argument turns Nothing, or no value, into DBNull, which is written as
            ' NULL.
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Name,String)
            End If
            If (ProductNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ProductNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(MakeFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(FinishedGoodsFlag,Boolean)
            ' Unlike the delete path, inserts need no IsNull flags: a NULL is simply stored, and
            ' no comparison is involved.
            If (Color Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Color,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(SafetyStockLevel,Short)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ReorderPoint,Short)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(StandardCost,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ListPrice,Decimal)
            If (Size Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Size,String)
            End If
            If (SizeUnitMeasureCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SizeUnitMeasureCode,String)
            End If
            If (WeightUnitMeasureCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(WeightUnitMeasureCode,String)
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Weight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DaysToManufacture,Integer)
            If (ProductLine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ProductLine,String)
            End If
            If (_Class Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(_Class,String)
            End If
            If (Style Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Style,String)
            End If
            If (ProductSubcategoryID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ProductSubcategoryID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ProductModelID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ProductModelID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' Dates and rowguid are passed through as given. rowguid is not generated here, so the
            ' caller supplies its value.
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(SellStartDate,Date)
            If (SellEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SellEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiscontinuedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiscontinuedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(rowguid,System.Guid)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(ModifiedDate,Date)
            ' Same open-if-closed and restore-on-exit handling as in Delete, including closing in
            ' Finally when the INSERT fails.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.  _
                        Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Updates one product from individual values. The arguments are the new values, then the
        ''' originals used for the concurrency test, then ProductID for the re-read SELECT. It
        ''' returns the number of rows affected by the UPDATE. When the row no longer holds the
        ''' given originals, it returns 0 without throwing. ExecuteNonQuery discards the re-read
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Name As String, ByVal ProductNumber As String, ByVal MakeFlag As Boolean, ByVal FinishedGoodsFlag As Boolean, ByVal Color As String, ByVal SafetyStockLevel As Short, ByVal ReorderPoint As Short, ByVal StandardCost As Decimal, ByVal ListPrice As Decimal, ByVal Size As String, ByVal SizeUnitMeasureCode As String, ByVal WeightUnitMeasureCode As String, ByVal Weight As Global.System.Nullable(Of Decimal), ByVal DaysToManufacture As Integer, ByVal ProductLine As String, ByVal _Class As String, ByVal Style As String, ByVal ProductSubcategoryID As Global.System.Nullable(Of Integer), ByVal ProductModelID As Global.System.Nullable(Of Integer), ByVal SellStartDate As Date, ByVal SellEndDate As Global.System.Nullable(Of Date), ByVal DiscontinuedDate As Global.System.Nullable(Of Date), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date, ByVal Original_ProductID As Integer, ByVal Original_Name As String, ByVal Original_ProductNumber As String, ByVal Original_MakeFlag As Boolean, ByVal Original_FinishedGoodsFlag As Boolean, ByVal Original_Color As String, ByVal Original_SafetyStockLevel As Short, ByVal Original_ReorderPoint As Short, ByVal Original_StandardCost As Decimal, ByVal Original_ListPrice As Decimal, ByVal Original_Size As String, ByVal Original_SizeUnitMeasureCode As String, ByVal Original_WeightUnitMeasureCode As String, ByVal Original_Weight As Global.System.Nullable(Of Decimal), ByVal Original_DaysToManufacture As Integer, ByVal Original_ProductLine As String, ByVal Original_Class As String, ByVal Original_Style As String, ByVal Original_ProductSubcategoryID As Global.System.Nullable(Of Integer), ByVal Original_ProductModelID As Global.System.Nullable(Of Integer), ByVal Original_SellStartDate As Date, ByVal Original_SellEndDate As Global.System.Nullable(Of Date), ByVal Original_DiscontinuedDate As Global.System.Nullable(Of Date), ByVal Original_rowguid As System.Guid, ByVal Original_ModifiedDate As Date, ByVal ProductID As Integer) As Integer
            ' Positions 0 to 23 are filled exactly as in Insert, with the same null rules and the
            ' same ArgumentNullException for Name and ProductNumber.
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Name,String)
            End If
            If (ProductNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProductNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ProductNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MakeFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FinishedGoodsFlag,Boolean)
            If (Color Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Color,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SafetyStockLevel,Short)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ReorderPoint,Short)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(StandardCost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ListPrice,Decimal)
            If (Size Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Size,String)
            End If
            If (SizeUnitMeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SizeUnitMeasureCode,String)
            End If
            If (WeightUnitMeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(WeightUnitMeasureCode,String)
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Weight.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DaysToManufacture,Integer)
            If (ProductLine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ProductLine,String)
            End If
            If (_Class Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(_Class,String)
            End If
            If (Style Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Style,String)
            End If
            If (ProductSubcategoryID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ProductSubcategoryID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ProductModelID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ProductModelID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SellStartDate,Date)
            If (SellEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SellEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiscontinuedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DiscontinuedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(rowguid,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ModifiedDate,Date)
            ' From index 24 on, the original values are set as in Delete, each position shifted by
            ' 24, and Original_Name and Original_ProductNumber again reject Nothing. Each call
            ' rewrites every position before running, so values left behind by a call that threw
            ' are never sent.
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_ProductID,Integer)
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Name,String)
            End If
            If (Original_ProductNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProductNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ProductNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_MakeFlag,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_FinishedGoodsFlag,Boolean)
            ' With Original_Color = Nothing, position 29 gets 1 and position 30 gets DBNull, so
            ' the UPDATE changes the row only if its Color is still NULL.
            If (Original_Color Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Color,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SafetyStockLevel,Short)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_ReorderPoint,Short)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_StandardCost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ListPrice,Decimal)
            If (Original_Size Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Size,String)
            End If
            If (Original_SizeUnitMeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_SizeUnitMeasureCode,String)
            End If
            If (Original_WeightUnitMeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_WeightUnitMeasureCode,String)
            End If
            ' When Original_Weight has no value, position 41 gets 1 and position 42 gets DBNull. A
            ' value such as 12.5 sets 41 to 0 and 42 to 12.5, which matches only a row whose
            ' Weight equals 12.5.
            If (Original_Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Weight.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_DaysToManufacture,Integer)
            If (Original_ProductLine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ProductLine,String)
            End If
            If (Original_Class Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Class,String)
            End If
            If (Original_Style Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Style,String)
            End If
            If (Original_ProductSubcategoryID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_ProductSubcategoryID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_ProductModelID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ProductModelID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_SellStartDate,Date)
            If (Original_SellEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_SellEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscontinuedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_DiscontinuedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_rowguid,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ModifiedDate,Date)
            ' ProductID is not in the SET list, so this argument never changes the key. It is used
            ' only by the trailing SELECT; the row to update is located by Original_ProductID.
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ProductID,Integer)
            ' Same open-if-closed and restore-on-exit handling as in Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.  _
                        Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Runs both statements. ExecuteNonQuery ignores the SELECT's rows and returns the
                ' count from the UPDATE alone.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
