'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsflagmst"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsflagmst
    Inherits Global.System.Data.DataSet
    
    Private tabletblflagmst As tblflagmstDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property tblflagmst() As tblflagmstDataTable
        Get
            Return Me.tabletblflagmst
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsflagmst = CType(MyBase.Clone,dsflagmst)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tabletblflagmst = CType(MyBase.Tables("tblflagmst"),tblflagmstDataTable)
        If (Not (Me.tabletblflagmst) Is Nothing) Then
            Me.tabletblflagmst.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsflagmst"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsflagmst.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblflagmst = New tblflagmstDataTable()
        MyBase.Tables.Add(Me.tabletblflagmst)
    End Sub
    
    Public Delegate Sub tblflagmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblflagmstRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblflagmstDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnFlagID As Global.System.Data.DataColumn
        
        Private columnFlagName As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "tblflagmst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property FlagIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagID
            End Get
        End Property
        
        Public ReadOnly Property FlagNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagName
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblflagmstRow
            Get
                Return CType(Me.Rows(index),tblflagmstRow)
            End Get
        End Property
        
        Public Event tblflagmstRowChanging As tblflagmstRowChangeEventHandler
        
        Public Event tblflagmstRowChanged As tblflagmstRowChangeEventHandler
        
        Public Event tblflagmstRowDeleting As tblflagmstRowChangeEventHandler
        
        Public Event tblflagmstRowDeleted As tblflagmstRowChangeEventHandler
        
        Public Overloads Sub AddtblflagmstRow(ByVal row As tblflagmstRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblflagmstDataTable = CType(MyBase.Clone,tblflagmstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblflagmstDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnFlagID = MyBase.Columns("FlagID")
            Me.columnFlagName = MyBase.Columns("FlagName")
        End Sub
        
        Private Sub InitClass()
            Me.columnFlagID = New Global.System.Data.DataColumn("FlagID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagID)
            Me.columnFlagName = New Global.System.Data.DataColumn("FlagName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagName)
        End Sub
        
        Public Function NewtblflagmstRow() As tblflagmstRow
            Return CType(Me.NewRow,tblflagmstRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblflagmstRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblflagmstRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblflagmstRowChanged(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblflagmstRowChanging(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblflagmstRowDeleted(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblflagmstRowDeleting(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblflagmstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblflagmst As tblflagmstDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblflagmst = CType(Me.Table,tblflagmstDataTable)
        End Sub
        
        Public Property FlagID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblflagmst.FlagIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlagID' in table 'tblflagmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblflagmst.FlagIDColumn) = value
            End Set
        End Property
        
        Public Property FlagName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblflagmst.FlagNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlagName' in table 'tblflagmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblflagmst.FlagNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblflagmstRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblflagmstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblflagmstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblflagmstRow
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

Namespace dsflagmstTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblflagmstTableAdapter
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
            tableMapping.DataSetTable = "tblflagmst"
            tableMapping.ColumnMappings.Add("FlagID", "FlagID")
            tableMapping.ColumnMappings.Add("FlagName", "FlagName")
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
            Me._commandCollection(0).CommandText = "SELECT FlagID, FlagName FROM dbo.tblflagmst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As dsflagmst.tblflagmstDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function GetData() As dsflagmst.tblflagmstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsflagmst.tblflagmstDataTable = New dsflagmst.tblflagmstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
