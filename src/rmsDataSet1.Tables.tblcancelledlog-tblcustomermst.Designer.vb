Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblcancelledlogDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnBillNo As DataColumn

        Private columncancelleddt As DataColumn

        Private columnCancelledBy As DataColumn

        Private columnSno As DataColumn

        Private columnCancelledAmount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblcancelledlog"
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

        Public ReadOnly Property BillNoColumn() As DataColumn
            Get
                Return Me.columnBillNo
            End Get
        End Property

        Public ReadOnly Property cancelleddtColumn() As DataColumn
            Get
                Return Me.columncancelleddt
            End Get
        End Property

        Public ReadOnly Property CancelledByColumn() As DataColumn
            Get
                Return Me.columnCancelledBy
            End Get
        End Property

        Public ReadOnly Property SnoColumn() As DataColumn
            Get
                Return Me.columnSno
            End Get
        End Property

        Public ReadOnly Property CancelledAmountColumn() As DataColumn
            Get
                Return Me.columnCancelledAmount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblcancelledlogRow
            Get
                Return CType(Me.Rows(index),tblcancelledlogRow)
            End Get
        End Property

        Public Event tblcancelledlogRowChanging As tblcancelledlogRowChangeEventHandler

        Public Event tblcancelledlogRowChanged As tblcancelledlogRowChangeEventHandler

        Public Event tblcancelledlogRowDeleting As tblcancelledlogRowChangeEventHandler

        Public Event tblcancelledlogRowDeleted As tblcancelledlogRowChangeEventHandler

        Public Overloads Sub AddtblcancelledlogRow(ByVal row As tblcancelledlogRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblcancelledlogRow(ByVal BillNo As Decimal, ByVal cancelleddt As Date, ByVal CancelledBy As Decimal, ByVal CancelledAmount As Decimal) As tblcancelledlogRow
            Dim rowtblcancelledlogRow As tblcancelledlogRow = CType(Me.NewRow,tblcancelledlogRow)
            Dim columnValuesArray() As Object = New Object() {BillNo, cancelleddt, CancelledBy, Nothing, CancelledAmount}
            rowtblcancelledlogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblcancelledlogRow)
            Return rowtblcancelledlogRow
        End Function

        Public Function FindBySno(ByVal Sno As Decimal) As tblcancelledlogRow
            Return CType(Me.Rows.Find(New Object() {Sno}),tblcancelledlogRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblcancelledlogDataTable = CType(MyBase.Clone,tblcancelledlogDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblcancelledlogDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columncancelleddt = MyBase.Columns("cancelleddt")
            Me.columnCancelledBy = MyBase.Columns("CancelledBy")
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnCancelledAmount = MyBase.Columns("CancelledAmount")
        End Sub

        Private Sub InitClass()
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columncancelleddt = New DataColumn("cancelleddt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncancelleddt)
            Me.columnCancelledBy = New DataColumn("CancelledBy", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelledBy)
            Me.columnSno = New DataColumn("Sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnCancelledAmount = New DataColumn("CancelledAmount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelledAmount)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSno}, true))
            Me.columnSno.AutoIncrement = true
            Me.columnSno.AutoIncrementSeed = -1
            Me.columnSno.AutoIncrementStep = -1
            Me.columnSno.AllowDBNull = false
            Me.columnSno.ReadOnly = true
            Me.columnSno.Unique = true
        End Sub

        Public Function NewtblcancelledlogRow() As tblcancelledlogRow
            Return CType(Me.NewRow,tblcancelledlogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblcancelledlogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblcancelledlogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcancelledlogRowChanged(Me, New tblcancelledlogRowChangeEvent(CType(e.Row,tblcancelledlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcancelledlogRowChanging(Me, New tblcancelledlogRowChangeEvent(CType(e.Row,tblcancelledlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcancelledlogRowDeleted(Me, New tblcancelledlogRowChangeEvent(CType(e.Row,tblcancelledlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcancelledlogRowDeleting(Me, New tblcancelledlogRowChangeEvent(CType(e.Row,tblcancelledlogRow), e.Action))
        End Sub

        Public Sub RemovetblcancelledlogRow(ByVal row As tblcancelledlogRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblcancelledlogDataTable")
        End Function
    End Class

    Partial Public Class tblcancelledlogRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblcancelledlog = CType(Me.Table,tblcancelledlogDataTable)
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcancelledlogRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblcancelledlogRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblcancelledlogRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblcancelledlogRow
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
    Public Class tblcategorymstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSID As DataColumn

        Private columnCategoryName As DataColumn

        Private columnFlag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblcategorymst"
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

        Public ReadOnly Property SIDColumn() As DataColumn
            Get
                Return Me.columnSID
            End Get
        End Property

        Public ReadOnly Property CategoryNameColumn() As DataColumn
            Get
                Return Me.columnCategoryName
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblcategorymstRow
            Get
                Return CType(Me.Rows(index),tblcategorymstRow)
            End Get
        End Property

        Public Event tblcategorymstRowChanging As tblcategorymstRowChangeEventHandler

        Public Event tblcategorymstRowChanged As tblcategorymstRowChangeEventHandler

        Public Event tblcategorymstRowDeleting As tblcategorymstRowChangeEventHandler

        Public Event tblcategorymstRowDeleted As tblcategorymstRowChangeEventHandler

        Public Overloads Sub AddtblcategorymstRow(ByVal row As tblcategorymstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblcategorymstRow(ByVal CategoryName As String, ByVal Flag As Decimal) As tblcategorymstRow
            Dim rowtblcategorymstRow As tblcategorymstRow = CType(Me.NewRow,tblcategorymstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CategoryName, Flag}
            rowtblcategorymstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblcategorymstRow)
            Return rowtblcategorymstRow
        End Function

        Public Function FindBySID(ByVal SID As Decimal) As tblcategorymstRow
            Return CType(Me.Rows.Find(New Object() {SID}),tblcategorymstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblcategorymstDataTable = CType(MyBase.Clone,tblcategorymstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblcategorymstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSID = MyBase.Columns("SID")
            Me.columnCategoryName = MyBase.Columns("CategoryName")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columnSID = New DataColumn("SID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSID)
            Me.columnCategoryName = New DataColumn("CategoryName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryName)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSID}, true))
            Me.columnSID.AutoIncrement = true
            Me.columnSID.AutoIncrementSeed = -1
            Me.columnSID.AutoIncrementStep = -1
            Me.columnSID.AllowDBNull = false
            Me.columnSID.ReadOnly = true
            Me.columnSID.Unique = true
            Me.columnCategoryName.MaxLength = 100
        End Sub

        Public Function NewtblcategorymstRow() As tblcategorymstRow
            Return CType(Me.NewRow,tblcategorymstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblcategorymstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblcategorymstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcategorymstRowChanged(Me, New tblcategorymstRowChangeEvent(CType(e.Row,tblcategorymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcategorymstRowChanging(Me, New tblcategorymstRowChangeEvent(CType(e.Row,tblcategorymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcategorymstRowDeleted(Me, New tblcategorymstRowChangeEvent(CType(e.Row,tblcategorymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcategorymstRowDeleting(Me, New tblcategorymstRowChangeEvent(CType(e.Row,tblcategorymstRow), e.Action))
        End Sub

        Public Sub RemovetblcategorymstRow(ByVal row As tblcategorymstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblcategorymstDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcategorymstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblcategorymstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblcategorymstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblcategorymstRow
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
    Public Class tblcompanymstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncompanyCode As DataColumn

        Private columncompanyName As DataColumn

        Private columnFlag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblcompanymst"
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

        Public ReadOnly Property companyCodeColumn() As DataColumn
            Get
                Return Me.columncompanyCode
            End Get
        End Property

        Public ReadOnly Property companyNameColumn() As DataColumn
            Get
                Return Me.columncompanyName
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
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

        Public Overloads Function AddtblcompanymstRow(ByVal companyCode As String, ByVal companyName As String, ByVal Flag As String) As tblcompanymstRow
            Dim rowtblcompanymstRow As tblcompanymstRow = CType(Me.NewRow,tblcompanymstRow)
            Dim columnValuesArray() As Object = New Object() {companyCode, companyName, Flag}
            rowtblcompanymstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblcompanymstRow)
            Return rowtblcompanymstRow
        End Function

        Public Function FindBycompanyCode(ByVal companyCode As String) As tblcompanymstRow
            Return CType(Me.Rows.Find(New Object() {companyCode}),tblcompanymstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblcompanymstDataTable = CType(MyBase.Clone,tblcompanymstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblcompanymstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncompanyCode = MyBase.Columns("companyCode")
            Me.columncompanyName = MyBase.Columns("companyName")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columncompanyCode = New DataColumn("companyCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyCode)
            Me.columncompanyName = New DataColumn("companyName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyName)
            Me.columnFlag = New DataColumn("Flag", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columncompanyCode}, true))
            Me.columncompanyCode.AllowDBNull = false
            Me.columncompanyCode.Unique = true
            Me.columncompanyCode.MaxLength = 50
            Me.columncompanyName.MaxLength = 100
            Me.columnFlag.MaxLength = 1
        End Sub

        Public Function NewtblcompanymstRow() As tblcompanymstRow
            Return CType(Me.NewRow,tblcompanymstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblcompanymstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblcompanymstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcompanymstRowChanged(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcompanymstRowChanging(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcompanymstRowDeleted(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcompanymstRowDeleting(Me, New tblcompanymstRowChangeEvent(CType(e.Row,tblcompanymstRow), e.Action))
        End Sub

        Public Sub RemovetblcompanymstRow(ByVal row As tblcompanymstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblcompanymstDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcompanymstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblcompanymstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblcompanymstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblcompanymstRow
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
    Public Class tblcustomermstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnPh1 As DataColumn

        Private columnph2 As DataColumn

        Private columnph3 As DataColumn

        Private columnph4 As DataColumn

        Private columnph5 As DataColumn

        Private columnAddressline1 As DataColumn

        Private columnAddressline2 As DataColumn

        Private columnAddressline3 As DataColumn

        Private columnCity As DataColumn

        Private columnDistrict As DataColumn

        Private columnState As DataColumn

        Private columnDaddressline1 As DataColumn

        Private columnDaddressline2 As DataColumn

        Private columnDaddressline3 As DataColumn

        Private columnDcity As DataColumn

        Private columnDdistrict As DataColumn

        Private columnDstate As DataColumn

        Private columnPin As DataColumn

        Private columnDpin As DataColumn

        Private columnRemark As DataColumn

        Private columnFlag As DataColumn

        Private columnloccode As DataColumn

        Private columncompanycode As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblcustomermst"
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

        Public ReadOnly Property CUSTOMERIDColumn() As DataColumn
            Get
                Return Me.columnCUSTOMERID
            End Get
        End Property

        Public ReadOnly Property CustomerNameColumn() As DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        Public ReadOnly Property Ph1Column() As DataColumn
            Get
                Return Me.columnPh1
            End Get
        End Property

        Public ReadOnly Property ph2Column() As DataColumn
            Get
                Return Me.columnph2
            End Get
        End Property

        Public ReadOnly Property ph3Column() As DataColumn
            Get
                Return Me.columnph3
            End Get
        End Property

        Public ReadOnly Property ph4Column() As DataColumn
            Get
                Return Me.columnph4
            End Get
        End Property

        Public ReadOnly Property ph5Column() As DataColumn
            Get
                Return Me.columnph5
            End Get
        End Property

        Public ReadOnly Property Addressline1Column() As DataColumn
            Get
                Return Me.columnAddressline1
            End Get
        End Property

        Public ReadOnly Property Addressline2Column() As DataColumn
            Get
                Return Me.columnAddressline2
            End Get
        End Property

        Public ReadOnly Property Addressline3Column() As DataColumn
            Get
                Return Me.columnAddressline3
            End Get
        End Property

        Public ReadOnly Property CityColumn() As DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        Public ReadOnly Property DistrictColumn() As DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property

        Public ReadOnly Property StateColumn() As DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        Public ReadOnly Property Daddressline1Column() As DataColumn
            Get
                Return Me.columnDaddressline1
            End Get
        End Property

        Public ReadOnly Property Daddressline2Column() As DataColumn
            Get
                Return Me.columnDaddressline2
            End Get
        End Property

        Public ReadOnly Property Daddressline3Column() As DataColumn
            Get
                Return Me.columnDaddressline3
            End Get
        End Property

        Public ReadOnly Property DcityColumn() As DataColumn
            Get
                Return Me.columnDcity
            End Get
        End Property

        Public ReadOnly Property DdistrictColumn() As DataColumn
            Get
                Return Me.columnDdistrict
            End Get
        End Property

        Public ReadOnly Property DstateColumn() As DataColumn
            Get
                Return Me.columnDstate
            End Get
        End Property

        Public ReadOnly Property PinColumn() As DataColumn
            Get
                Return Me.columnPin
            End Get
        End Property

        Public ReadOnly Property DpinColumn() As DataColumn
            Get
                Return Me.columnDpin
            End Get
        End Property

        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property loccodeColumn() As DataColumn
            Get
                Return Me.columnloccode
            End Get
        End Property

        Public ReadOnly Property companycodeColumn() As DataColumn
            Get
                Return Me.columncompanycode
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblcustomermstRow
            Get
                Return CType(Me.Rows(index),tblcustomermstRow)
            End Get
        End Property

        Public Event tblcustomermstRowChanging As tblcustomermstRowChangeEventHandler

        Public Event tblcustomermstRowChanged As tblcustomermstRowChangeEventHandler

        Public Event tblcustomermstRowDeleting As tblcustomermstRowChangeEventHandler

        Public Event tblcustomermstRowDeleted As tblcustomermstRowChangeEventHandler

        Public Overloads Sub AddtblcustomermstRow(ByVal row As tblcustomermstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblcustomermstRow(ByVal CustomerName As String, ByVal Ph1 As String, ByVal ph2 As String, ByVal ph3 As String, ByVal ph4 As String, ByVal ph5 As String, ByVal Addressline1 As String, ByVal Addressline2 As String, ByVal Addressline3 As String, ByVal City As String, ByVal District As String, ByVal State As String, ByVal Daddressline1 As String, ByVal Daddressline2 As String, ByVal Daddressline3 As String, ByVal Dcity As String, ByVal Ddistrict As String, ByVal Dstate As String, ByVal Pin As String, ByVal Dpin As String, ByVal Remark As String, ByVal Flag As Decimal, ByVal loccode As String, ByVal companycode As String) As tblcustomermstRow
            Dim rowtblcustomermstRow As tblcustomermstRow = CType(Me.NewRow,tblcustomermstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerName, Ph1, ph2, ph3, ph4, ph5, Addressline1, Addressline2, Addressline3, City, District, State, Daddressline1, Daddressline2, Daddressline3, Dcity, Ddistrict, Dstate, Pin, Dpin, Remark, Flag, loccode, companycode}
            rowtblcustomermstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblcustomermstRow)
            Return rowtblcustomermstRow
        End Function

        Public Function FindByCUSTOMERID(ByVal CUSTOMERID As Decimal) As tblcustomermstRow
            Return CType(Me.Rows.Find(New Object() {CUSTOMERID}),tblcustomermstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblcustomermstDataTable = CType(MyBase.Clone,tblcustomermstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblcustomermstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnPh1 = MyBase.Columns("Ph1")
            Me.columnph2 = MyBase.Columns("ph2")
            Me.columnph3 = MyBase.Columns("ph3")
            Me.columnph4 = MyBase.Columns("ph4")
            Me.columnph5 = MyBase.Columns("ph5")
            Me.columnAddressline1 = MyBase.Columns("Addressline1")
            Me.columnAddressline2 = MyBase.Columns("Addressline2")
            Me.columnAddressline3 = MyBase.Columns("Addressline3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnState = MyBase.Columns("State")
            Me.columnDaddressline1 = MyBase.Columns("Daddressline1")
            Me.columnDaddressline2 = MyBase.Columns("Daddressline2")
            Me.columnDaddressline3 = MyBase.Columns("Daddressline3")
            Me.columnDcity = MyBase.Columns("Dcity")
            Me.columnDdistrict = MyBase.Columns("Ddistrict")
            Me.columnDstate = MyBase.Columns("Dstate")
            Me.columnPin = MyBase.Columns("Pin")
            Me.columnDpin = MyBase.Columns("Dpin")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columncompanycode = MyBase.Columns("companycode")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnPh1 = New DataColumn("Ph1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPh1)
            Me.columnph2 = New DataColumn("ph2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph2)
            Me.columnph3 = New DataColumn("ph3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph3)
            Me.columnph4 = New DataColumn("ph4", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph4)
            Me.columnph5 = New DataColumn("ph5", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph5)
            Me.columnAddressline1 = New DataColumn("Addressline1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline1)
            Me.columnAddressline2 = New DataColumn("Addressline2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline2)
            Me.columnAddressline3 = New DataColumn("Addressline3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline3)
            Me.columnCity = New DataColumn("City", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnDistrict = New DataColumn("District", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnState = New DataColumn("State", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnDaddressline1 = New DataColumn("Daddressline1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDaddressline1)
            Me.columnDaddressline2 = New DataColumn("Daddressline2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDaddressline2)
            Me.columnDaddressline3 = New DataColumn("Daddressline3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDaddressline3)
            Me.columnDcity = New DataColumn("Dcity", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDcity)
            Me.columnDdistrict = New DataColumn("Ddistrict", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDdistrict)
            Me.columnDstate = New DataColumn("Dstate", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDstate)
            Me.columnPin = New DataColumn("Pin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPin)
            Me.columnDpin = New DataColumn("Dpin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDpin)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnloccode = New DataColumn("loccode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columncompanycode = New DataColumn("companycode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCUSTOMERID}, true))
            Me.columnCUSTOMERID.AutoIncrement = true
            Me.columnCUSTOMERID.AutoIncrementSeed = -1
            Me.columnCUSTOMERID.AutoIncrementStep = -1
            Me.columnCUSTOMERID.AllowDBNull = false
            Me.columnCUSTOMERID.ReadOnly = true
            Me.columnCUSTOMERID.Unique = true
            Me.columnCustomerName.MaxLength = 100
            Me.columnPh1.MaxLength = 50
            Me.columnph2.MaxLength = 50
            Me.columnph3.MaxLength = 50
            Me.columnph4.MaxLength = 50
            Me.columnph5.MaxLength = 50
            Me.columnAddressline1.MaxLength = 255
            Me.columnAddressline2.MaxLength = 255
            Me.columnAddressline3.MaxLength = 255
            Me.columnCity.MaxLength = 50
            Me.columnDistrict.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnDaddressline1.MaxLength = 255
            Me.columnDaddressline2.MaxLength = 255
            Me.columnDaddressline3.MaxLength = 255
            Me.columnDcity.MaxLength = 50
            Me.columnDdistrict.MaxLength = 50
            Me.columnDstate.MaxLength = 50
            Me.columnPin.MaxLength = 20
            Me.columnDpin.MaxLength = 20
            Me.columnRemark.MaxLength = 255
            Me.columnloccode.MaxLength = 50
            Me.columncompanycode.MaxLength = 50
        End Sub

        Public Function NewtblcustomermstRow() As tblcustomermstRow
            Return CType(Me.NewRow,tblcustomermstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblcustomermstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblcustomermstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcustomermstRowChanged(Me, New tblcustomermstRowChangeEvent(CType(e.Row,tblcustomermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcustomermstRowChanging(Me, New tblcustomermstRowChangeEvent(CType(e.Row,tblcustomermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcustomermstRowDeleted(Me, New tblcustomermstRowChangeEvent(CType(e.Row,tblcustomermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcustomermstRowDeleting(Me, New tblcustomermstRowChangeEvent(CType(e.Row,tblcustomermstRow), e.Action))
        End Sub

        Public Sub RemovetblcustomermstRow(ByVal row As tblcustomermstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblcustomermstDataTable")
        End Function
    End Class

    Partial Public Class tblcustomermstRow
        Public Property Dpin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomermst.DpinColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dpin' in table 'tblcustomermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomermst.DpinColumn) = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomermst.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'tblcustomermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomermst.RemarkColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomermst.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tblcustomermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomermst.FlagColumn) = value
            End Set
        End Property

        Public Property loccode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomermst.loccodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'tblcustomermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomermst.loccodeColumn) = value
            End Set
        End Property

        Public Property companycode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomermst.companycodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'tblcustomermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomermst.companycodeColumn) = value
            End Set
        End Property

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tabletblcustomermst.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Ph1Column)
        End Function

        Public Sub SetPh1Null()
            Me(Me.tabletblcustomermst.Ph1Column) = Convert.DBNull
        End Sub

        Public Function Isph2Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.ph2Column)
        End Function

        Public Sub Setph2Null()
            Me(Me.tabletblcustomermst.ph2Column) = Convert.DBNull
        End Sub

        Public Function Isph3Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.ph3Column)
        End Function

        Public Sub Setph3Null()
            Me(Me.tabletblcustomermst.ph3Column) = Convert.DBNull
        End Sub

        Public Function Isph4Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.ph4Column)
        End Function

        Public Sub Setph4Null()
            Me(Me.tabletblcustomermst.ph4Column) = Convert.DBNull
        End Sub

        Public Function Isph5Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.ph5Column)
        End Function

        Public Sub Setph5Null()
            Me(Me.tabletblcustomermst.ph5Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline1Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Addressline1Column)
        End Function

        Public Sub SetAddressline1Null()
            Me(Me.tabletblcustomermst.Addressline1Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline2Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Addressline2Column)
        End Function

        Public Sub SetAddressline2Null()
            Me(Me.tabletblcustomermst.Addressline2Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline3Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Addressline3Column)
        End Function

        Public Sub SetAddressline3Null()
            Me(Me.tabletblcustomermst.Addressline3Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tabletblcustomermst.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.DistrictColumn)
        End Function

        Public Sub SetDistrictNull()
            Me(Me.tabletblcustomermst.DistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tabletblcustomermst.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsDaddressline1Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Daddressline1Column)
        End Function

        Public Sub SetDaddressline1Null()
            Me(Me.tabletblcustomermst.Daddressline1Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline2Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Daddressline2Column)
        End Function

        Public Sub SetDaddressline2Null()
            Me(Me.tabletblcustomermst.Daddressline2Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline3Null() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.Daddressline3Column)
        End Function

        Public Sub SetDaddressline3Null()
            Me(Me.tabletblcustomermst.Daddressline3Column) = Convert.DBNull
        End Sub

        Public Function IsDcityNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.DcityColumn)
        End Function

        Public Sub SetDcityNull()
            Me(Me.tabletblcustomermst.DcityColumn) = Convert.DBNull
        End Sub

        Public Function IsDdistrictNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.DdistrictColumn)
        End Function

        Public Sub SetDdistrictNull()
            Me(Me.tabletblcustomermst.DdistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsDstateNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.DstateColumn)
        End Function

        Public Sub SetDstateNull()
            Me(Me.tabletblcustomermst.DstateColumn) = Convert.DBNull
        End Sub

        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.PinColumn)
        End Function

        Public Sub SetPinNull()
            Me(Me.tabletblcustomermst.PinColumn) = Convert.DBNull
        End Sub

        Public Function IsDpinNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.DpinColumn)
        End Function

        Public Sub SetDpinNull()
            Me(Me.tabletblcustomermst.DpinColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tabletblcustomermst.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tabletblcustomermst.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tabletblcustomermst.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomermst.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tabletblcustomermst.companycodeColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcustomermstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblcustomermstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblcustomermstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblcustomermstRow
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
