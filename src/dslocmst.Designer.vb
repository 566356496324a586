'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dslocmst"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dslocmst
    Inherits Global.System.Data.DataSet
    
    Private tabletbllocmst As tbllocmstDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property tbllocmst() As tbllocmstDataTable
        Get
            Return Me.tabletbllocmst
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dslocmst = CType(MyBase.Clone,dslocmst)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tabletbllocmst = CType(MyBase.Tables("tbllocmst"),tbllocmstDataTable)
        If (Not (Me.tabletbllocmst) Is Nothing) Then
            Me.tabletbllocmst.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dslocmst"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dslocmst.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbllocmst = New tbllocmstDataTable()
        MyBase.Tables.Add(Me.tabletbllocmst)
    End Sub
    
    Public Delegate Sub tbllocmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tbllocmstRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tbllocmstDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnLoccode As Global.System.Data.DataColumn
        
        Private columnlocname As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tbllocmst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LoccodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoccode
            End Get
        End Property
        
        Public ReadOnly Property locnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocname
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbllocmstRow
            Get
                Return CType(Me.Rows(index),tbllocmstRow)
            End Get
        End Property
        
        Public Event tbllocmstRowChanging As tbllocmstRowChangeEventHandler
        
        Public Event tbllocmstRowChanged As tbllocmstRowChangeEventHandler
        
        Public Event tbllocmstRowDeleting As tbllocmstRowChangeEventHandler
        
        Public Event tbllocmstRowDeleted As tbllocmstRowChangeEventHandler
        
        Public Overloads Sub AddtbllocmstRow(ByVal row As tbllocmstRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbllocmstDataTable = CType(MyBase.Clone,tbllocmstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbllocmstDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLoccode = MyBase.Columns("Loccode")
            Me.columnlocname = MyBase.Columns("locname")
        End Sub
        
        Private Sub InitClass()
            ' Mono's ComboBox.SelectedValue compares exactly (type too): Loccode is a Decimal, as the table rows' loccode.
            Me.columnLoccode = New Global.System.Data.DataColumn("Loccode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoccode)
            Me.columnlocname = New Global.System.Data.DataColumn("locname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLoccode}, true))
            Me.columnLoccode.AllowDBNull = false
            Me.columnLoccode.Unique = true
            Me.columnlocname.MaxLength = 50
        End Sub
        
        Public Function NewtbllocmstRow() As tbllocmstRow
            Return CType(Me.NewRow,tbllocmstRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbllocmstRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbllocmstRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbllocmstRowChanged(Me, New tbllocmstRowChangeEvent(CType(e.Row,tbllocmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbllocmstRowChanging(Me, New tbllocmstRowChangeEvent(CType(e.Row,tbllocmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbllocmstRowDeleted(Me, New tbllocmstRowChangeEvent(CType(e.Row,tbllocmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbllocmstRowDeleting(Me, New tbllocmstRowChangeEvent(CType(e.Row,tbllocmstRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbllocmstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbllocmst As tbllocmstDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbllocmst = CType(Me.Table,tbllocmstDataTable)
        End Sub
        
        Public Property Loccode() As String
            Get
                Return CType(Me(Me.tabletbllocmst.LoccodeColumn),String)
            End Get
            Set
                Me(Me.tabletbllocmst.LoccodeColumn) = value
            End Set
        End Property
        
        Public Property locname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.locnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'locname' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.locnameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbllocmstRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbllocmstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tbllocmstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tbllocmstRow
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

Namespace dslocmstTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tbllocmstTableAdapter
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
            tableMapping.DataSetTable = "tbllocmst"
            tableMapping.ColumnMappings.Add("Loccode", "Loccode")
            tableMapping.ColumnMappings.Add("locname", "locname")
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
            Me._commandCollection(0).CommandText = "SELECT Loccode, locname FROM dbo.tbllocmst WHERE (Loccode = @Loccode)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Loccode", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Loccode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dslocmst.tbllocmstDataTable, ByVal Loccode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Loccode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Loccode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Loccode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData(ByVal Loccode As String) As dslocmst.tbllocmstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Loccode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Loccode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Loccode,String)
            End If
            Dim dataTable As dslocmst.tbllocmstDataTable = New dslocmst.tbllocmstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
