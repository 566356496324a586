Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_purchasedtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSID As DataColumn

        Private columnpurchaseid As DataColumn

        Private columnitemcode As DataColumn

        Private columnitemname As DataColumn

        Private columnqty As DataColumn

        Private columnrate As DataColumn

        Private columnuom As DataColumn

        Private columnamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_purchasedtls"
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

        Public ReadOnly Property purchaseidColumn() As DataColumn
            Get
                Return Me.columnpurchaseid
            End Get
        End Property

        Public ReadOnly Property itemcodeColumn() As DataColumn
            Get
                Return Me.columnitemcode
            End Get
        End Property

        Public ReadOnly Property itemnameColumn() As DataColumn
            Get
                Return Me.columnitemname
            End Get
        End Property

        Public ReadOnly Property qtyColumn() As DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property

        Public ReadOnly Property rateColumn() As DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property

        Public ReadOnly Property uomColumn() As DataColumn
            Get
                Return Me.columnuom
            End Get
        End Property

        Public ReadOnly Property amountColumn() As DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_purchasedtlsRow
            Get
                Return CType(Me.Rows(index),vw_purchasedtlsRow)
            End Get
        End Property

        Public Event vw_purchasedtlsRowChanging As vw_purchasedtlsRowChangeEventHandler

        Public Event vw_purchasedtlsRowChanged As vw_purchasedtlsRowChangeEventHandler

        Public Event vw_purchasedtlsRowDeleting As vw_purchasedtlsRowChangeEventHandler

        Public Event vw_purchasedtlsRowDeleted As vw_purchasedtlsRowChangeEventHandler

        Public Overloads Sub Addvw_purchasedtlsRow(ByVal row As vw_purchasedtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_purchasedtlsRow(ByVal SID As Decimal, ByVal purchaseid As Decimal, ByVal itemcode As Decimal, ByVal itemname As String, ByVal qty As Decimal, ByVal rate As Decimal, ByVal uom As String, ByVal amount As Decimal) As vw_purchasedtlsRow
            Dim rowvw_purchasedtlsRow As vw_purchasedtlsRow = CType(Me.NewRow,vw_purchasedtlsRow)
            Dim columnValuesArray() As Object = New Object() {SID, purchaseid, itemcode, itemname, qty, rate, uom, amount}
            rowvw_purchasedtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_purchasedtlsRow)
            Return rowvw_purchasedtlsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_purchasedtlsDataTable = CType(MyBase.Clone,vw_purchasedtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_purchasedtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSID = MyBase.Columns("SID")
            Me.columnpurchaseid = MyBase.Columns("purchaseid")
            Me.columnitemcode = MyBase.Columns("itemcode")
            Me.columnitemname = MyBase.Columns("itemname")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnrate = MyBase.Columns("rate")
            Me.columnuom = MyBase.Columns("uom")
            Me.columnamount = MyBase.Columns("amount")
        End Sub

        Private Sub InitClass()
            Me.columnSID = New DataColumn("SID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSID)
            Me.columnpurchaseid = New DataColumn("purchaseid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchaseid)
            Me.columnitemcode = New DataColumn("itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcode)
            Me.columnitemname = New DataColumn("itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemname)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnrate = New DataColumn("rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columnuom = New DataColumn("uom", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnuom)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnSID.AllowDBNull = false
        End Sub

        Public Function Newvw_purchasedtlsRow() As vw_purchasedtlsRow
            Return CType(Me.NewRow,vw_purchasedtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_purchasedtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_purchasedtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_purchasedtlsRowChanged(Me, New vw_purchasedtlsRowChangeEvent(CType(e.Row,vw_purchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_purchasedtlsRowChanging(Me, New vw_purchasedtlsRowChangeEvent(CType(e.Row,vw_purchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_purchasedtlsRowDeleted(Me, New vw_purchasedtlsRowChangeEvent(CType(e.Row,vw_purchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_purchasedtlsRowDeleting(Me, New vw_purchasedtlsRowChangeEvent(CType(e.Row,vw_purchasedtlsRow), e.Action))
        End Sub

        Public Sub Removevw_purchasedtlsRow(ByVal row As vw_purchasedtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_purchasedtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_purchasedtlsRow
        Inherits DataRow

        Private tablevw_purchasedtls As vw_purchasedtlsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_purchasedtls = CType(Me.Table,vw_purchasedtlsDataTable)
        End Sub

        Public Property SID() As Decimal
            Get
                Return CType(Me(Me.tablevw_purchasedtls.SIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_purchasedtls.SIDColumn) = value
            End Set
        End Property

        Public Property purchaseid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.purchaseidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'purchaseid' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.purchaseidColumn) = value
            End Set
        End Property

        Public Property itemcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.itemcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'itemcode' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.itemcodeColumn) = value
            End Set
        End Property

        Public Property itemname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.itemnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'itemname' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.itemnameColumn) = value
            End Set
        End Property

        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.qtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qty' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.qtyColumn) = value
            End Set
        End Property

        Public Property rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.rateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'rate' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.rateColumn) = value
            End Set
        End Property

        Public Property uom() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.uomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'uom' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.uomColumn) = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchasedtls.amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'amount' in table 'vw_purchasedtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchasedtls.amountColumn) = value
            End Set
        End Property

        Public Function IspurchaseidNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.purchaseidColumn)
        End Function

        Public Sub SetpurchaseidNull()
            Me(Me.tablevw_purchasedtls.purchaseidColumn) = Convert.DBNull
        End Sub

        Public Function IsitemcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.itemcodeColumn)
        End Function

        Public Sub SetitemcodeNull()
            Me(Me.tablevw_purchasedtls.itemcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsitemnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.itemnameColumn)
        End Function

        Public Sub SetitemnameNull()
            Me(Me.tablevw_purchasedtls.itemnameColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tablevw_purchasedtls.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.rateColumn)
        End Function

        Public Sub SetrateNull()
            Me(Me.tablevw_purchasedtls.rateColumn) = Convert.DBNull
        End Sub

        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.uomColumn)
        End Function

        Public Sub SetuomNull()
            Me(Me.tablevw_purchasedtls.uomColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchasedtls.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_purchasedtls.amountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_purchasedtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_purchasedtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_purchasedtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_purchasedtlsRow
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
    Public Class vw_purchaseorderprintDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnvendorname As DataColumn

        Private columnAddress As DataColumn

        Private columnPurchasedt As DataColumn

        Private columndocdt As DataColumn

        Private columncompanyName As DataColumn

        Private columnItemcode As DataColumn

        Private columnItemname As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columnUOM As DataColumn

        Private columnAmount As DataColumn

        Private columnUSERNAME As DataColumn

        Private columnPaid As DataColumn

        Private columnBalance As DataColumn

        Private columnTotal_amt As DataColumn

        Private columnFlag As DataColumn

        Private columnlocname As DataColumn

        Private columnAddress1 As DataColumn

        Private columnAddress2 As DataColumn

        Private columnCity As DataColumn

        Private columnState As DataColumn

        Private columnPincode As DataColumn

        Private columnPh As DataColumn

        Private columnEmailID As DataColumn

        Private columnRemark As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_purchaseorderprint"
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

        Public ReadOnly Property vendornameColumn() As DataColumn
            Get
                Return Me.columnvendorname
            End Get
        End Property

        Public ReadOnly Property AddressColumn() As DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        Public ReadOnly Property PurchasedtColumn() As DataColumn
            Get
                Return Me.columnPurchasedt
            End Get
        End Property

        Public ReadOnly Property docdtColumn() As DataColumn
            Get
                Return Me.columndocdt
            End Get
        End Property

        Public ReadOnly Property companyNameColumn() As DataColumn
            Get
                Return Me.columncompanyName
            End Get
        End Property

        Public ReadOnly Property ItemcodeColumn() As DataColumn
            Get
                Return Me.columnItemcode
            End Get
        End Property

        Public ReadOnly Property ItemnameColumn() As DataColumn
            Get
                Return Me.columnItemname
            End Get
        End Property

        Public ReadOnly Property QtyColumn() As DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property

        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property

        Public ReadOnly Property UOMColumn() As DataColumn
            Get
                Return Me.columnUOM
            End Get
        End Property

        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        Public ReadOnly Property USERNAMEColumn() As DataColumn
            Get
                Return Me.columnUSERNAME
            End Get
        End Property

        Public ReadOnly Property PaidColumn() As DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property

        Public ReadOnly Property BalanceColumn() As DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property

        Public ReadOnly Property Total_amtColumn() As DataColumn
            Get
                Return Me.columnTotal_amt
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property locnameColumn() As DataColumn
            Get
                Return Me.columnlocname
            End Get
        End Property

        Public ReadOnly Property Address1Column() As DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

        Public ReadOnly Property Address2Column() As DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

        Public ReadOnly Property CityColumn() As DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        Public ReadOnly Property StateColumn() As DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        Public ReadOnly Property PincodeColumn() As DataColumn
            Get
                Return Me.columnPincode
            End Get
        End Property

        Public ReadOnly Property PhColumn() As DataColumn
            Get
                Return Me.columnPh
            End Get
        End Property

        Public ReadOnly Property EmailIDColumn() As DataColumn
            Get
                Return Me.columnEmailID
            End Get
        End Property

        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_purchaseorderprintRow
            Get
                Return CType(Me.Rows(index),vw_purchaseorderprintRow)
            End Get
        End Property

        Public Event vw_purchaseorderprintRowChanging As vw_purchaseorderprintRowChangeEventHandler

        Public Event vw_purchaseorderprintRowChanged As vw_purchaseorderprintRowChangeEventHandler

        Public Event vw_purchaseorderprintRowDeleting As vw_purchaseorderprintRowChangeEventHandler

        Public Event vw_purchaseorderprintRowDeleted As vw_purchaseorderprintRowChangeEventHandler

        Public Overloads Sub Addvw_purchaseorderprintRow(ByVal row As vw_purchaseorderprintRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_purchaseorderprintRow(ByVal vendorname As String, ByVal Address As String, ByVal Purchasedt As Date, ByVal docdt As Date, ByVal companyName As String, ByVal Itemcode As Decimal, ByVal Itemname As String, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal UOM As String, ByVal Amount As Decimal, ByVal USERNAME As String, ByVal Paid As Decimal, ByVal Balance As Decimal, ByVal Total_amt As Decimal, ByVal Flag As Decimal, ByVal locname As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Pincode As String, ByVal Ph As String, ByVal EmailID As String, ByVal Remark As String) As vw_purchaseorderprintRow
            Dim rowvw_purchaseorderprintRow As vw_purchaseorderprintRow = CType(Me.NewRow,vw_purchaseorderprintRow)
            Dim columnValuesArray() As Object = New Object() {vendorname, Address, Purchasedt, docdt, companyName, Itemcode, Itemname, Qty, Rate, UOM, Amount, USERNAME, Paid, Balance, Total_amt, Flag, locname, Address1, Address2, City, State, Pincode, Ph, EmailID, Remark}
            rowvw_purchaseorderprintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_purchaseorderprintRow)
            Return rowvw_purchaseorderprintRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_purchaseorderprintDataTable = CType(MyBase.Clone,vw_purchaseorderprintDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_purchaseorderprintDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnvendorname = MyBase.Columns("vendorname")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPurchasedt = MyBase.Columns("Purchasedt")
            Me.columndocdt = MyBase.Columns("docdt")
            Me.columncompanyName = MyBase.Columns("companyName")
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnItemname = MyBase.Columns("Itemname")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnTotal_amt = MyBase.Columns("Total_amt")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnlocname = MyBase.Columns("locname")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPincode = MyBase.Columns("Pincode")
            Me.columnPh = MyBase.Columns("Ph")
            Me.columnEmailID = MyBase.Columns("EmailID")
            Me.columnRemark = MyBase.Columns("Remark")
        End Sub

        Private Sub InitClass()
            Me.columnvendorname = New DataColumn("vendorname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnvendorname)
            Me.columnAddress = New DataColumn("Address", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPurchasedt = New DataColumn("Purchasedt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasedt)
            Me.columndocdt = New DataColumn("docdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndocdt)
            Me.columncompanyName = New DataColumn("companyName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyName)
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnItemname = New DataColumn("Itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemname)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnUOM = New DataColumn("UOM", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnUSERNAME = New DataColumn("USERNAME", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnPaid = New DataColumn("Paid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnBalance = New DataColumn("Balance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnTotal_amt = New DataColumn("Total_amt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_amt)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnlocname = New DataColumn("locname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnlocname)
            Me.columnAddress1 = New DataColumn("Address1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New DataColumn("Address2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New DataColumn("City", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New DataColumn("State", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPincode = New DataColumn("Pincode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPincode)
            Me.columnPh = New DataColumn("Ph", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPh)
            Me.columnEmailID = New DataColumn("EmailID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailID)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
        End Sub

        Public Function Newvw_purchaseorderprintRow() As vw_purchaseorderprintRow
            Return CType(Me.NewRow,vw_purchaseorderprintRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_purchaseorderprintRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_purchaseorderprintRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_purchaseorderprintRowChanged(Me, New vw_purchaseorderprintRowChangeEvent(CType(e.Row,vw_purchaseorderprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_purchaseorderprintRowChanging(Me, New vw_purchaseorderprintRowChangeEvent(CType(e.Row,vw_purchaseorderprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_purchaseorderprintRowDeleted(Me, New vw_purchaseorderprintRowChangeEvent(CType(e.Row,vw_purchaseorderprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_purchaseorderprintRowDeleting(Me, New vw_purchaseorderprintRowChangeEvent(CType(e.Row,vw_purchaseorderprintRow), e.Action))
        End Sub

        Public Sub Removevw_purchaseorderprintRow(ByVal row As vw_purchaseorderprintRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_purchaseorderprintDataTable")
        End Function
    End Class

    Partial Public Class vw_purchaseorderprintRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_purchaseorderprint = CType(Me.Table,vw_purchaseorderprintDataTable)
        End Sub

        Public Property vendorname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorderprint.vendornameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'vendorname' in table 'vw_purchaseorderprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorderprint.vendornameColumn) = value
            End Set
        End Property

        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorderprint.AddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address' in table 'vw_purchaseorderprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorderprint.AddressColumn) = value
            End Set
        End Property

        Public Sub SetAddress1Null()
            Me(Me.tablevw_purchaseorderprint.Address1Column) = Convert.DBNull
        End Sub

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.Address2Column)
        End Function

        Public Sub SetAddress2Null()
            Me(Me.tablevw_purchaseorderprint.Address2Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tablevw_purchaseorderprint.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tablevw_purchaseorderprint.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsPincodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.PincodeColumn)
        End Function

        Public Sub SetPincodeNull()
            Me(Me.tablevw_purchaseorderprint.PincodeColumn) = Convert.DBNull
        End Sub

        Public Function IsPhNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.PhColumn)
        End Function

        Public Sub SetPhNull()
            Me(Me.tablevw_purchaseorderprint.PhColumn) = Convert.DBNull
        End Sub

        Public Function IsEmailIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.EmailIDColumn)
        End Function

        Public Sub SetEmailIDNull()
            Me(Me.tablevw_purchaseorderprint.EmailIDColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorderprint.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tablevw_purchaseorderprint.RemarkColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_purchaseorderprintRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_purchaseorderprintRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_purchaseorderprintRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_purchaseorderprintRow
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

    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vw_purchaseordersDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "vw_purchaseorders"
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

        Public ReadOnly Property PurchaseIDColumn() As DataColumn
            Get
                Return Me.columnPurchaseID
            End Get
        End Property

        Public ReadOnly Property PurchasedtColumn() As DataColumn
            Get
                Return Me.columnPurchasedt
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_purchaseordersRow
        Inherits DataRow

        Private tablevw_purchaseorders As vw_purchaseordersDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_purchaseorders = CType(Me.Table,vw_purchaseordersDataTable)
        End Sub

        Public Property PurchaseID() As Decimal
            Get
                Return CType(Me(Me.tablevw_purchaseorders.PurchaseIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_purchaseorders.PurchaseIDColumn) = value
            End Set
        End Property

        Public Property Purchasedt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.PurchasedtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Purchasedt' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.PurchasedtColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.FlagColumn) = value
            End Set
        End Property

        Public Property vendorname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.vendornameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'vendorname' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.vendornameColumn) = value
            End Set
        End Property

        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.AddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.AddressColumn) = value
            End Set
        End Property

        Public Property loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.loccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.loccodeColumn) = value
            End Set
        End Property

        Public Property companycode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.companycodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.companycodeColumn) = value
            End Set
        End Property

        Public Property Expr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.Expr1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr1' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.Expr1Column) = value
            End Set
        End Property

        Public Property Paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.PaidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Paid' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.PaidColumn) = value
            End Set
        End Property

        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.BalanceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Balance' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.BalanceColumn) = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.RemarkColumn) = value
            End Set
        End Property

        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.USERNAMEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'USERNAME' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.USERNAMEColumn) = value
            End Set
        End Property

        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.AmountColumn) = value
            End Set
        End Property

        Public Property docdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_purchaseorders.docdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'docdt' in table 'vw_purchaseorders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_purchaseorders.docdtColumn) = value
            End Set
        End Property

        Public Function IsPurchasedtNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.PurchasedtColumn)
        End Function

        Public Sub SetPurchasedtNull()
            Me(Me.tablevw_purchaseorders.PurchasedtColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tablevw_purchaseorders.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsvendornameNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.vendornameColumn)
        End Function

        Public Sub SetvendornameNull()
            Me(Me.tablevw_purchaseorders.vendornameColumn) = Convert.DBNull
        End Sub

        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.AddressColumn)
        End Function

        Public Sub SetAddressNull()
            Me(Me.tablevw_purchaseorders.AddressColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tablevw_purchaseorders.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tablevw_purchaseorders.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tablevw_purchaseorders.Expr1Column) = Convert.DBNull
        End Sub

        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.PaidColumn)
        End Function

        Public Sub SetPaidNull()
            Me(Me.tablevw_purchaseorders.PaidColumn) = Convert.DBNull
        End Sub

        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.BalanceColumn)
        End Function

        Public Sub SetBalanceNull()
            Me(Me.tablevw_purchaseorders.BalanceColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tablevw_purchaseorders.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.USERNAMEColumn)
        End Function

        Public Sub SetUSERNAMENull()
            Me(Me.tablevw_purchaseorders.USERNAMEColumn) = Convert.DBNull
        End Sub

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tablevw_purchaseorders.AmountColumn) = Convert.DBNull
        End Sub

        Public Function IsdocdtNull() As Boolean
            Return Me.IsNull(Me.tablevw_purchaseorders.docdtColumn)
        End Function

        Public Sub SetdocdtNull()
            Me(Me.tablevw_purchaseorders.docdtColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_purchaseordersRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_purchaseordersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_purchaseordersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_purchaseordersRow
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
