Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_topmostcustomersDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncustomerID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnSales As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_topmostcustomers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property customerIDColumn() As DataColumn
            Get
                Return Me.columncustomerID
            End Get
        End Property

        Public ReadOnly Property CustomerNameColumn() As DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        Public ReadOnly Property SalesColumn() As DataColumn
            Get
                Return Me.columnSales
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_topmostcustomersRow
            Get
                Return CType(Me.Rows(index),vw_topmostcustomersRow)
            End Get
        End Property

        Public Event vw_topmostcustomersRowChanging As vw_topmostcustomersRowChangeEventHandler

        Public Event vw_topmostcustomersRowChanged As vw_topmostcustomersRowChangeEventHandler

        Public Event vw_topmostcustomersRowDeleting As vw_topmostcustomersRowChangeEventHandler

        Public Event vw_topmostcustomersRowDeleted As vw_topmostcustomersRowChangeEventHandler

        Public Overloads Sub Addvw_topmostcustomersRow(ByVal row As vw_topmostcustomersRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_topmostcustomersRow(ByVal customerID As Decimal, ByVal CustomerName As String, ByVal Sales As Decimal) As vw_topmostcustomersRow
            Dim rowvw_topmostcustomersRow As vw_topmostcustomersRow = CType(Me.NewRow,vw_topmostcustomersRow)
            Dim columnValuesArray() As Object = New Object() {customerID, CustomerName, Sales}
            rowvw_topmostcustomersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_topmostcustomersRow)
            Return rowvw_topmostcustomersRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_topmostcustomersDataTable = CType(MyBase.Clone,vw_topmostcustomersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_topmostcustomersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnSales = MyBase.Columns("Sales")
        End Sub

        Private Sub InitClass()
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnSales = New DataColumn("Sales", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSales)
            Me.columncustomerID.AllowDBNull = false
        End Sub

        Public Function Newvw_topmostcustomersRow() As vw_topmostcustomersRow
            Return CType(Me.NewRow,vw_topmostcustomersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_topmostcustomersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_topmostcustomersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_topmostcustomersRowChanged(Me, New vw_topmostcustomersRowChangeEvent(CType(e.Row,vw_topmostcustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_topmostcustomersRowChanging(Me, New vw_topmostcustomersRowChangeEvent(CType(e.Row,vw_topmostcustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_topmostcustomersRowDeleted(Me, New vw_topmostcustomersRowChangeEvent(CType(e.Row,vw_topmostcustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_topmostcustomersRowDeleting(Me, New vw_topmostcustomersRowChangeEvent(CType(e.Row,vw_topmostcustomersRow), e.Action))
        End Sub

        Public Sub Removevw_topmostcustomersRow(ByVal row As vw_topmostcustomersRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_topmostcustomersDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_topmostcustomersRow
        Inherits DataRow

        Private tablevw_topmostcustomers As vw_topmostcustomersDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_topmostcustomers = CType(Me.Table,vw_topmostcustomersDataTable)
        End Sub

        Public Property customerID() As Decimal
            Get
                Return CType(Me(Me.tablevw_topmostcustomers.customerIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_topmostcustomers.customerIDColumn) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_topmostcustomers.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'vw_topmostcustomers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_topmostcustomers.CustomerNameColumn) = value
            End Set
        End Property

        Public Property Sales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_topmostcustomers.SalesColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Sales' in table 'vw_topmostcustomers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_topmostcustomers.SalesColumn) = value
            End Set
        End Property

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_topmostcustomers.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tablevw_topmostcustomers.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsSalesNull() As Boolean
            Return Me.IsNull(Me.tablevw_topmostcustomers.SalesColumn)
        End Function

        Public Sub SetSalesNull()
            Me(Me.tablevw_topmostcustomers.SalesColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_topmostcustomersRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_topmostcustomersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_topmostcustomersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_topmostcustomersRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VW_USERMSTDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnUSERID As DataColumn

        Private columnUSERNAME As DataColumn

        Private columncompanycode As DataColumn

        Private columnloccode As DataColumn

        Private columnFlag As DataColumn

        Private columnUSERPOWER As DataColumn

        Private columnPWDSALT As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VW_USERMST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property USERIDColumn() As DataColumn
            Get
                Return Me.columnUSERID
            End Get
        End Property

        Public ReadOnly Property USERNAMEColumn() As DataColumn
            Get
                Return Me.columnUSERNAME
            End Get
        End Property

        Public ReadOnly Property companycodeColumn() As DataColumn
            Get
                Return Me.columncompanycode
            End Get
        End Property

        Public ReadOnly Property loccodeColumn() As DataColumn
            Get
                Return Me.columnloccode
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property USERPOWERColumn() As DataColumn
            Get
                Return Me.columnUSERPOWER
            End Get
        End Property

        Public ReadOnly Property PWDSALTColumn() As DataColumn
            Get
                Return Me.columnPWDSALT
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_USERMSTRow
            Get
                Return CType(Me.Rows(index),VW_USERMSTRow)
            End Get
        End Property

        Public Event VW_USERMSTRowChanging As VW_USERMSTRowChangeEventHandler

        Public Event VW_USERMSTRowChanged As VW_USERMSTRowChangeEventHandler

        Public Event VW_USERMSTRowDeleting As VW_USERMSTRowChangeEventHandler

        Public Event VW_USERMSTRowDeleted As VW_USERMSTRowChangeEventHandler

        Public Overloads Sub AddVW_USERMSTRow(ByVal row As VW_USERMSTRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVW_USERMSTRow(ByVal USERID As Decimal, ByVal USERNAME As String, ByVal companycode As Decimal, ByVal loccode As Decimal, ByVal Flag As Decimal, ByVal USERPOWER As Decimal, ByVal PWDSALT As String) As VW_USERMSTRow
            Dim rowVW_USERMSTRow As VW_USERMSTRow = CType(Me.NewRow,VW_USERMSTRow)
            Dim columnValuesArray() As Object = New Object() {USERID, USERNAME, companycode, loccode, Flag, USERPOWER, PWDSALT}
            rowVW_USERMSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_USERMSTRow)
            Return rowVW_USERMSTRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As VW_USERMSTDataTable = CType(MyBase.Clone,VW_USERMSTDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New VW_USERMSTDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUSERID = MyBase.Columns("USERID")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columncompanycode = MyBase.Columns("companycode")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnUSERPOWER = MyBase.Columns("USERPOWER")
            Me.columnPWDSALT = MyBase.Columns("PWDSALT")
        End Sub

        Private Sub InitClass()
            Me.columnUSERID = New DataColumn("USERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERID)
            Me.columnUSERNAME = New DataColumn("USERNAME", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columncompanycode = New DataColumn("companycode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnloccode = New DataColumn("loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnUSERPOWER = New DataColumn("USERPOWER", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERPOWER)
            Me.columnPWDSALT = New DataColumn("PWDSALT", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPWDSALT)
            Me.columnUSERID.AllowDBNull = false
        End Sub

        Public Function NewVW_USERMSTRow() As VW_USERMSTRow
            Return CType(Me.NewRow,VW_USERMSTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VW_USERMSTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(VW_USERMSTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VW_USERMSTRowChanged(Me, New VW_USERMSTRowChangeEvent(CType(e.Row,VW_USERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VW_USERMSTRowChanging(Me, New VW_USERMSTRowChangeEvent(CType(e.Row,VW_USERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VW_USERMSTRowDeleted(Me, New VW_USERMSTRowChangeEvent(CType(e.Row,VW_USERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VW_USERMSTRowDeleting(Me, New VW_USERMSTRowChangeEvent(CType(e.Row,VW_USERMSTRow), e.Action))
        End Sub

        Public Sub RemoveVW_USERMSTRow(ByVal row As VW_USERMSTRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "VW_USERMSTDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VW_USERMSTRow
        Inherits DataRow

        Private tableVW_USERMST As VW_USERMSTDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableVW_USERMST = CType(Me.Table,VW_USERMSTDataTable)
        End Sub

        Public Property USERID() As Decimal
            Get
                Return CType(Me(Me.tableVW_USERMST.USERIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableVW_USERMST.USERIDColumn) = value
            End Set
        End Property

        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.USERNAMEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'USERNAME' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.USERNAMEColumn) = value
            End Set
        End Property

        Public Property companycode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.companycodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.companycodeColumn) = value
            End Set
        End Property

        Public Property loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.loccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.loccodeColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.FlagColumn) = value
            End Set
        End Property

        Public Property USERPOWER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.USERPOWERColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'USERPOWER' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.USERPOWERColumn) = value
            End Set
        End Property

        Public Property PWDSALT() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_USERMST.PWDSALTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PWDSALT' in table 'VW_USERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_USERMST.PWDSALTColumn) = value
            End Set
        End Property

        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.USERNAMEColumn)
        End Function

        Public Sub SetUSERNAMENull()
            Me(Me.tableVW_USERMST.USERNAMEColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tableVW_USERMST.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tableVW_USERMST.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tableVW_USERMST.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsUSERPOWERNull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.USERPOWERColumn)
        End Function

        Public Sub SetUSERPOWERNull()
            Me(Me.tableVW_USERMST.USERPOWERColumn) = Convert.DBNull
        End Sub

        Public Function IsPWDSALTNull() As Boolean
            Return Me.IsNull(Me.tableVW_USERMST.PWDSALTColumn)
        End Function

        Public Sub SetPWDSALTNull()
            Me(Me.tableVW_USERMST.PWDSALTColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VW_USERMSTRowChangeEvent
        Inherits EventArgs

        Private eventRow As VW_USERMSTRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As VW_USERMSTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VW_USERMSTRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
