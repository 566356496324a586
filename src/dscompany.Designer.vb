'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dscompany"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dscompany
    Inherits Global.System.Data.DataSet
    
    Private tabletblcompanymst As tblcompanymstDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property tblcompanymst() As tblcompanymstDataTable
        Get
            Return Me.tabletblcompanymst
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscompany = CType(MyBase.Clone,dscompany)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tabletblcompanymst = CType(MyBase.Tables("tblcompanymst"),tblcompanymstDataTable)
        If (Not (Me.tabletblcompanymst) Is Nothing) Then
            Me.tabletblcompanymst.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dscompany"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscompany.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblcompanymst = New tblcompanymstDataTable()
        MyBase.Tables.Add(Me.tabletblcompanymst)
    End Sub
    
    Public Delegate Sub tblcompanymstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcompanymstRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblcompanymstDataTable
        Inherits Global.System.Data.DataTable
        
        Private columncompanyCode As Global.System.Data.DataColumn
        
        Private columncompanyName As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblcompanymst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property companyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyCode
            End Get
        End Property
        
        Public ReadOnly Property companyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyName
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblcompanymstRow
            Get
                Return CType(Me.Rows(index),tblcompanymstRow)
            End Get
        End Property
        
        Public Event tblcompanymstRowChanging As tblcompanymstRowChangeEventHandler
        
        Public Event tblcompanymstRowChanged As tblcompanymstRowChangeEventHandler
        
        Public Event tblcompanymstRowDeleting As tblcompanymstRowChangeEventHandler
        
        Public Event tblcompanymstRowDeleted As tblcompanymstRowChangeEventHandler
        
        Public Overloads Sub AddtblcompanymstRow(ByVal row As tblcompanymstRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblcompanymstDataTable = CType(MyBase.Clone,tblcompanymstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblcompanymstDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columncompanyCode = MyBase.Columns("companyCode")
            Me.columncompanyName = MyBase.Columns("companyName")
        End Sub
        
        Private Sub InitClass()
            Me.columncompanyCode = New Global.System.Data.DataColumn("companyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyCode)
            Me.columncompanyName = New Global.System.Data.DataColumn("companyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncompanyCode}, true))
            Me.columncompanyCode.AllowDBNull = false
            Me.columncompanyCode.Unique = true
        End Sub
        
        Public Function NewtblcompanymstRow() As tblcompanymstRow
            Return CType(Me.NewRow,tblcompanymstRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblcompanymstRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblcompanymstRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcompanymstRowChanged(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcompanymstRowChanging(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcompanymstRowDeleted(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcompanymstRowDeleting(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblcompanymstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblcompanymst As tblcompanymstDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblcompanymst = CType(Me.Table,tblcompanymstDataTable)
        End Sub
        
        Public Property companyCode() As String
            Get
                Return CType(Me(Me.tabletblcompanymst.companyCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblcompanymst.companyCodeColumn) = value
            End Set
        End Property
        
        Public Property companyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcompanymst.companyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'companyName' in table 'tblcompanymst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcompanymst.companyNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcompanymstRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblcompanymstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblcompanymstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblcompanymstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace dscompanyTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblcompanymstTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblcompanymst"
            tableMapping.ColumnMappings.Add("companyCode", "companyCode")
            tableMapping.ColumnMappings.Add("companyName", "companyName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RESTAURANT_MANAGER.My.MySettings.Default.cnstr
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT companyCode, companyName FROM dbo.tblcompanymst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dscompany.tblcompanymstDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As dscompany.tblcompanymstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dscompany.tblcompanymstDataTable = New dscompany.tblcompanymstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
