Option Strict Off
Option Explicit On

Namespace AdventureWorksDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and command used to retrieve Production.ProductCategory.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProductCategoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. It carries only the table mapping; Fill
        ''' assigns its SelectCommand on every call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' A one-element array that InitCommandCollection fills lazily. Element 0 is the only query
        ''' this adapter runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' The constructor sets this to true, so by default Fill replaces the table's rows instead
        ''' of adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation means the mapping in InitAdapter is built once per instance, and
                ' each later Fill reuses it.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first access, so the connection string is read from settings at that
                ' moment. A setting changed afterwards does not reach an instance that already
                ' built its commands.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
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
            ' SqlDataAdapter names an unnamed result set "Table", so this mapping sends the
            ' SELECT's rows into the ProductCategory DataTable. Each column maps to a column of
            ' the same name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ProductCategory"
            tableMapping.ColumnMappings.Add("ProductCategoryID", "ProductCategoryID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("rowguid", "rowguid")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            ' The connection stays closed here. SqlDataAdapter.Fill opens a closed connection
            ' itself and closes it again once the rows are read.
            Me._commandCollection(0).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.testAW.My.MySettings.Default.AdventureWorksConnectionString)
            ' The column list has to agree with the mapping in InitAdapter. There is no WHERE
            ' clause, so every category row is read.
            Me._commandCollection(0).CommandText = "SELECT ProductCategoryID, Name, rowguid, ModifiedDate FROM Production.ProductCategory"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdventureWorksDataSet.ProductCategoryDataTable) As Integer
            ' Assigned on every call, so whatever SelectCommand the adapter held before is
            ' replaced by command 0.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill turned off, the new rows are loaded on top of what the table
            ' already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the row count reported by SqlDataAdapter.Fill. A SqlException from the query
            ' reaches the caller after the table has already been cleared.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
