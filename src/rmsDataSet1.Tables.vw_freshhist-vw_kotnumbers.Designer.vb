Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_freshhistDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncustomerID As DataColumn

        Private columnOrderNo As DataColumn

        Private columnOrderdt As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Private columnamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_freshhist"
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

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property

        Public ReadOnly Property OrderdtColumn() As DataColumn
            Get
                Return Me.columnOrderdt
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property

        Public ReadOnly Property QtyColumn() As DataColumn
            Get
                Return Me.columnQty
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_freshhistRow
            Get
                Return CType(Me.Rows(index),vw_freshhistRow)
            End Get
        End Property

        Public Event vw_freshhistRowChanging As vw_freshhistRowChangeEventHandler

        Public Event vw_freshhistRowChanged As vw_freshhistRowChangeEventHandler

        Public Event vw_freshhistRowDeleting As vw_freshhistRowChangeEventHandler

        Public Event vw_freshhistRowDeleted As vw_freshhistRowChangeEventHandler

        Public Overloads Sub Addvw_freshhistRow(ByVal row As vw_freshhistRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_freshhistRow(ByVal customerID As Decimal, ByVal OrderNo As Decimal, ByVal Orderdt As Date, ByVal ProductName As String, ByVal Qty As Decimal, ByVal amount As Decimal) As vw_freshhistRow
            Dim rowvw_freshhistRow As vw_freshhistRow = CType(Me.NewRow,vw_freshhistRow)
            Dim columnValuesArray() As Object = New Object() {customerID, OrderNo, Orderdt, ProductName, Qty, amount}
            rowvw_freshhistRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_freshhistRow)
            Return rowvw_freshhistRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_freshhistDataTable = CType(MyBase.Clone,vw_freshhistDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_freshhistDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnOrderdt = MyBase.Columns("Orderdt")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnamount = MyBase.Columns("amount")
        End Sub

        Private Sub InitClass()
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnOrderdt = New DataColumn("Orderdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdt)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnOrderNo.AllowDBNull = false
        End Sub

        Public Function Newvw_freshhistRow() As vw_freshhistRow
            Return CType(Me.NewRow,vw_freshhistRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_freshhistRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_freshhistRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_freshhistRowChanged(Me, New vw_freshhistRowChangeEvent(CType(e.Row,vw_freshhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_freshhistRowChanging(Me, New vw_freshhistRowChangeEvent(CType(e.Row,vw_freshhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_freshhistRowDeleted(Me, New vw_freshhistRowChangeEvent(CType(e.Row,vw_freshhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_freshhistRowDeleting(Me, New vw_freshhistRowChangeEvent(CType(e.Row,vw_freshhistRow), e.Action))
        End Sub

        Public Sub Removevw_freshhistRow(ByVal row As vw_freshhistRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_freshhistDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_freshhistRow
        Inherits DataRow

        Private tablevw_freshhist As vw_freshhistDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_freshhist = CType(Me.Table,vw_freshhistDataTable)
        End Sub

        Public Property customerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_freshhist.customerIDColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'customerID' in table 'vw_freshhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_freshhist.customerIDColumn) = value
            End Set
        End Property

        Public Property OrderNo() As Decimal
            Get
                Return CType(Me(Me.tablevw_freshhist.OrderNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_freshhist.OrderNoColumn) = value
            End Set
        End Property

        Public Property Orderdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_freshhist.OrderdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Orderdt' in table 'vw_freshhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_freshhist.OrderdtColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_freshhist.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_freshhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_freshhist.ProductNameColumn) = value
            End Set
        End Property

        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_freshhist.QtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Qty' in table 'vw_freshhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_freshhist.QtyColumn) = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_freshhist.amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'amount' in table 'vw_freshhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_freshhist.amountColumn) = value
            End Set
        End Property

        Public Function IscustomerIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_freshhist.customerIDColumn)
        End Function

        Public Sub SetcustomerIDNull()
            Me(Me.tablevw_freshhist.customerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsOrderdtNull() As Boolean
            Return Me.IsNull(Me.tablevw_freshhist.OrderdtColumn)
        End Function

        Public Sub SetOrderdtNull()
            Me(Me.tablevw_freshhist.OrderdtColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_freshhist.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_freshhist.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_freshhist.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablevw_freshhist.QtyColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_freshhist.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_freshhist.amountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_freshhistRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_freshhistRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_freshhistRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_freshhistRow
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
    Public Class vw_invoicelistDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnBillNo As DataColumn

        Private columnBilldt As DataColumn

        Private columnGrandTotal As DataColumn

        Private columnFlag As DataColumn

        Private columnCustomerName As DataColumn

        Private columnAdd1 As DataColumn

        Private columnAdd2 As DataColumn

        Private columnAdd3 As DataColumn

        Private columnOrderNo As DataColumn

        Private columncustomerID As DataColumn

        Private columnCOMPANYCODE As DataColumn

        Private columnLOCCODE As DataColumn

        Private columntblname As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_invoicelist"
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

        Public ReadOnly Property BilldtColumn() As DataColumn
            Get
                Return Me.columnBilldt
            End Get
        End Property

        Public ReadOnly Property GrandTotalColumn() As DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property CustomerNameColumn() As DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        Public ReadOnly Property Add1Column() As DataColumn
            Get
                Return Me.columnAdd1
            End Get
        End Property

        Public ReadOnly Property Add2Column() As DataColumn
            Get
                Return Me.columnAdd2
            End Get
        End Property

        Public ReadOnly Property Add3Column() As DataColumn
            Get
                Return Me.columnAdd3
            End Get
        End Property

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property

        Public ReadOnly Property customerIDColumn() As DataColumn
            Get
                Return Me.columncustomerID
            End Get
        End Property

        Public ReadOnly Property COMPANYCODEColumn() As DataColumn
            Get
                Return Me.columnCOMPANYCODE
            End Get
        End Property

        Public ReadOnly Property LOCCODEColumn() As DataColumn
            Get
                Return Me.columnLOCCODE
            End Get
        End Property

        Public ReadOnly Property tblnameColumn() As DataColumn
            Get
                Return Me.columntblname
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_invoicelistRow
            Get
                Return CType(Me.Rows(index),vw_invoicelistRow)
            End Get
        End Property

        Public Event vw_invoicelistRowChanging As vw_invoicelistRowChangeEventHandler

        Public Event vw_invoicelistRowChanged As vw_invoicelistRowChangeEventHandler

        Public Event vw_invoicelistRowDeleting As vw_invoicelistRowChangeEventHandler

        Public Event vw_invoicelistRowDeleted As vw_invoicelistRowChangeEventHandler

        Public Overloads Sub Addvw_invoicelistRow(ByVal row As vw_invoicelistRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_invoicelistRow(ByVal BillNo As Decimal, ByVal Billdt As Date, ByVal GrandTotal As Decimal, ByVal Flag As Decimal, ByVal CustomerName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal Add3 As String, ByVal OrderNo As Decimal, ByVal customerID As Decimal, ByVal COMPANYCODE As String, ByVal LOCCODE As String, ByVal tblname As String) As vw_invoicelistRow
            Dim rowvw_invoicelistRow As vw_invoicelistRow = CType(Me.NewRow,vw_invoicelistRow)
            Dim columnValuesArray() As Object = New Object() {BillNo, Billdt, GrandTotal, Flag, CustomerName, Add1, Add2, Add3, OrderNo, customerID, COMPANYCODE, LOCCODE, tblname}
            rowvw_invoicelistRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_invoicelistRow)
            Return rowvw_invoicelistRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_invoicelistDataTable = CType(MyBase.Clone,vw_invoicelistDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_invoicelistDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnBilldt = MyBase.Columns("Billdt")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnAdd1 = MyBase.Columns("Add1")
            Me.columnAdd2 = MyBase.Columns("Add2")
            Me.columnAdd3 = MyBase.Columns("Add3")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnCOMPANYCODE = MyBase.Columns("COMPANYCODE")
            Me.columnLOCCODE = MyBase.Columns("LOCCODE")
            Me.columntblname = MyBase.Columns("tblname")
        End Sub

        Private Sub InitClass()
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnBilldt = New DataColumn("Billdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt)
            Me.columnGrandTotal = New DataColumn("GrandTotal", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnAdd1 = New DataColumn("Add1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd1)
            Me.columnAdd2 = New DataColumn("Add2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd2)
            Me.columnAdd3 = New DataColumn("Add3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd3)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnCOMPANYCODE = New DataColumn("COMPANYCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANYCODE)
            Me.columnLOCCODE = New DataColumn("LOCCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCODE)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columnOrderNo.AllowDBNull = false
        End Sub

        Public Function Newvw_invoicelistRow() As vw_invoicelistRow
            Return CType(Me.NewRow,vw_invoicelistRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_invoicelistRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_invoicelistRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_invoicelistRowChanged(Me, New vw_invoicelistRowChangeEvent(CType(e.Row,vw_invoicelistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_invoicelistRowChanging(Me, New vw_invoicelistRowChangeEvent(CType(e.Row,vw_invoicelistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_invoicelistRowDeleted(Me, New vw_invoicelistRowChangeEvent(CType(e.Row,vw_invoicelistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_invoicelistRowDeleting(Me, New vw_invoicelistRowChangeEvent(CType(e.Row,vw_invoicelistRow), e.Action))
        End Sub

        Public Sub Removevw_invoicelistRow(ByVal row As vw_invoicelistRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_invoicelistDataTable")
        End Function
    End Class

    Partial Public Class vw_invoicelistRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_invoicelist = CType(Me.Table,vw_invoicelistDataTable)
        End Sub

        Public Property BillNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_invoicelist.BillNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BillNo' in table 'vw_invoicelist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_invoicelist.BillNoColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_invoicelistRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_invoicelistRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_invoicelistRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_invoicelistRow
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
    Public Class vw_kotdtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnKOTNO As DataColumn

        Private columnproductcode As DataColumn

        Private columnqty As DataColumn

        Private columndiscount As DataColumn

        Private columnrate As DataColumn

        Private columnamount As DataColumn

        Private columntaxcode As DataColumn

        Private columnflag As DataColumn

        Private columntaxrate As DataColumn

        Private columntaxamount As DataColumn

        Private columnsno As DataColumn

        Private columnProductName As DataColumn

        Private columnmarkedforDEL As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_kotdtls"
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

        Public ReadOnly Property KOTNOColumn() As DataColumn
            Get
                Return Me.columnKOTNO
            End Get
        End Property

        Public ReadOnly Property productcodeColumn() As DataColumn
            Get
                Return Me.columnproductcode
            End Get
        End Property

        Public ReadOnly Property qtyColumn() As DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property

        Public ReadOnly Property discountColumn() As DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property

        Public ReadOnly Property rateColumn() As DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property

        Public ReadOnly Property amountColumn() As DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property

        Public ReadOnly Property taxcodeColumn() As DataColumn
            Get
                Return Me.columntaxcode
            End Get
        End Property

        Public ReadOnly Property flagColumn() As DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property

        Public ReadOnly Property taxrateColumn() As DataColumn
            Get
                Return Me.columntaxrate
            End Get
        End Property

        Public ReadOnly Property taxamountColumn() As DataColumn
            Get
                Return Me.columntaxamount
            End Get
        End Property

        Public ReadOnly Property snoColumn() As DataColumn
            Get
                Return Me.columnsno
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property

        Public ReadOnly Property markedforDELColumn() As DataColumn
            Get
                Return Me.columnmarkedforDEL
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_kotdtlsRow
            Get
                Return CType(Me.Rows(index),vw_kotdtlsRow)
            End Get
        End Property

        Public Event vw_kotdtlsRowChanging As vw_kotdtlsRowChangeEventHandler

        Public Event vw_kotdtlsRowChanged As vw_kotdtlsRowChangeEventHandler

        Public Event vw_kotdtlsRowDeleting As vw_kotdtlsRowChangeEventHandler

        Public Event vw_kotdtlsRowDeleted As vw_kotdtlsRowChangeEventHandler

        Public Overloads Sub Addvw_kotdtlsRow(ByVal row As vw_kotdtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_kotdtlsRow(ByVal KOTNO As String, ByVal productcode As Decimal, ByVal qty As Decimal, ByVal discount As Decimal, ByVal rate As Decimal, ByVal amount As Decimal, ByVal taxcode As Decimal, ByVal flag As Decimal, ByVal taxrate As Decimal, ByVal taxamount As Decimal, ByVal sno As Decimal, ByVal ProductName As String, ByVal markedforDEL As Decimal) As vw_kotdtlsRow
            Dim rowvw_kotdtlsRow As vw_kotdtlsRow = CType(Me.NewRow,vw_kotdtlsRow)
            Dim columnValuesArray() As Object = New Object() {KOTNO, productcode, qty, discount, rate, amount, taxcode, flag, taxrate, taxamount, sno, ProductName, markedforDEL}
            rowvw_kotdtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_kotdtlsRow)
            Return rowvw_kotdtlsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_kotdtlsDataTable = CType(MyBase.Clone,vw_kotdtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_kotdtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKOTNO = MyBase.Columns("KOTNO")
            Me.columnproductcode = MyBase.Columns("productcode")
            Me.columnqty = MyBase.Columns("qty")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnrate = MyBase.Columns("rate")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntaxcode = MyBase.Columns("taxcode")
            Me.columnflag = MyBase.Columns("flag")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columntaxamount = MyBase.Columns("taxamount")
            Me.columnsno = MyBase.Columns("sno")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnmarkedforDEL = MyBase.Columns("markedforDEL")
        End Sub

        Private Sub InitClass()
            Me.columnKOTNO = New DataColumn("KOTNO", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKOTNO)
            Me.columnproductcode = New DataColumn("productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnproductcode)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnrate = New DataColumn("rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntaxcode = New DataColumn("taxcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxcode)
            Me.columnflag = New DataColumn("flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflag)
            Me.columntaxrate = New DataColumn("taxrate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxrate)
            Me.columntaxamount = New DataColumn("taxamount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxamount)
            Me.columnsno = New DataColumn("sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnsno)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnmarkedforDEL = New DataColumn("markedforDEL", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnmarkedforDEL)
            Me.columnsno.AllowDBNull = false
        End Sub

        Public Function Newvw_kotdtlsRow() As vw_kotdtlsRow
            Return CType(Me.NewRow,vw_kotdtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_kotdtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_kotdtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_kotdtlsRowChanged(Me, New vw_kotdtlsRowChangeEvent(CType(e.Row,vw_kotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_kotdtlsRowChanging(Me, New vw_kotdtlsRowChangeEvent(CType(e.Row,vw_kotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_kotdtlsRowDeleted(Me, New vw_kotdtlsRowChangeEvent(CType(e.Row,vw_kotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_kotdtlsRowDeleting(Me, New vw_kotdtlsRowChangeEvent(CType(e.Row,vw_kotdtlsRow), e.Action))
        End Sub

        Public Sub Removevw_kotdtlsRow(ByVal row As vw_kotdtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_kotdtlsDataTable")
        End Function
    End Class

    Partial Public Class vw_kotdtlsRow
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.rateColumn)
        End Function

        Public Sub SetrateNull()
            Me(Me.tablevw_kotdtls.rateColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_kotdtls.amountColumn) = Convert.DBNull
        End Sub

        Public Function IstaxcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.taxcodeColumn)
        End Function

        Public Sub SettaxcodeNull()
            Me(Me.tablevw_kotdtls.taxcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.flagColumn)
        End Function

        Public Sub SetflagNull()
            Me(Me.tablevw_kotdtls.flagColumn) = Convert.DBNull
        End Sub

        Public Function IstaxrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.taxrateColumn)
        End Function

        Public Sub SettaxrateNull()
            Me(Me.tablevw_kotdtls.taxrateColumn) = Convert.DBNull
        End Sub

        Public Function IstaxamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.taxamountColumn)
        End Function

        Public Sub SettaxamountNull()
            Me(Me.tablevw_kotdtls.taxamountColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_kotdtls.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsmarkedforDELNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotdtls.markedforDELColumn)
        End Function

        Public Sub SetmarkedforDELNull()
            Me(Me.tablevw_kotdtls.markedforDELColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_kotdtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_kotdtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_kotdtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_kotdtlsRow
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
    Public Class vw_kotnumbersDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnKOTNo As DataColumn

        Private columnkotdt As DataColumn

        Private columntblname As DataColumn

        Private columncompanycode As DataColumn

        Private columnloccode As DataColumn

        Private columnFLAG As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_kotnumbers"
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

        Public ReadOnly Property KOTNoColumn() As DataColumn
            Get
                Return Me.columnKOTNo
            End Get
        End Property

        Public ReadOnly Property kotdtColumn() As DataColumn
            Get
                Return Me.columnkotdt
            End Get
        End Property

        Public ReadOnly Property tblnameColumn() As DataColumn
            Get
                Return Me.columntblname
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

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.columnFLAG
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_kotnumbersRow
            Get
                Return CType(Me.Rows(index),vw_kotnumbersRow)
            End Get
        End Property

        Public Event vw_kotnumbersRowChanging As vw_kotnumbersRowChangeEventHandler

        Public Event vw_kotnumbersRowChanged As vw_kotnumbersRowChangeEventHandler

        Public Event vw_kotnumbersRowDeleting As vw_kotnumbersRowChangeEventHandler

        Public Event vw_kotnumbersRowDeleted As vw_kotnumbersRowChangeEventHandler

        Public Overloads Sub Addvw_kotnumbersRow(ByVal row As vw_kotnumbersRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_kotnumbersRow(ByVal KOTNo As String, ByVal kotdt As Date, ByVal tblname As String, ByVal companycode As String, ByVal loccode As String, ByVal FLAG As Decimal) As vw_kotnumbersRow
            Dim rowvw_kotnumbersRow As vw_kotnumbersRow = CType(Me.NewRow,vw_kotnumbersRow)
            Dim columnValuesArray() As Object = New Object() {KOTNo, kotdt, tblname, companycode, loccode, FLAG}
            rowvw_kotnumbersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_kotnumbersRow)
            Return rowvw_kotnumbersRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_kotnumbersDataTable = CType(MyBase.Clone,vw_kotnumbersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_kotnumbersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKOTNo = MyBase.Columns("KOTNo")
            Me.columnkotdt = MyBase.Columns("kotdt")
            Me.columntblname = MyBase.Columns("tblname")
            Me.columncompanycode = MyBase.Columns("companycode")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columnFLAG = MyBase.Columns("FLAG")
        End Sub

        Private Sub InitClass()
            Me.columnKOTNo = New DataColumn("KOTNo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKOTNo)
            Me.columnkotdt = New DataColumn("kotdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotdt)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columncompanycode = New DataColumn("companycode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnloccode = New DataColumn("loccode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columnFLAG = New DataColumn("FLAG", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG)
            Me.columnKOTNo.AllowDBNull = false
        End Sub

        Public Function Newvw_kotnumbersRow() As vw_kotnumbersRow
            Return CType(Me.NewRow,vw_kotnumbersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_kotnumbersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_kotnumbersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_kotnumbersRowChanged(Me, New vw_kotnumbersRowChangeEvent(CType(e.Row,vw_kotnumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_kotnumbersRowChanging(Me, New vw_kotnumbersRowChangeEvent(CType(e.Row,vw_kotnumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_kotnumbersRowDeleted(Me, New vw_kotnumbersRowChangeEvent(CType(e.Row,vw_kotnumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_kotnumbersRowDeleting(Me, New vw_kotnumbersRowChangeEvent(CType(e.Row,vw_kotnumbersRow), e.Action))
        End Sub

        Public Sub Removevw_kotnumbersRow(ByVal row As vw_kotnumbersRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_kotnumbersDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_kotnumbersRow
        Inherits DataRow

        Private tablevw_kotnumbers As vw_kotnumbersDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_kotnumbers = CType(Me.Table,vw_kotnumbersDataTable)
        End Sub

        Public Property KOTNo() As String
            Get
                Return CType(Me(Me.tablevw_kotnumbers.KOTNoColumn),String)
            End Get
            Set
                Me(Me.tablevw_kotnumbers.KOTNoColumn) = value
            End Set
        End Property

        Public Property kotdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotnumbers.kotdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'kotdt' in table 'vw_kotnumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotnumbers.kotdtColumn) = value
            End Set
        End Property

        Public Property tblname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotnumbers.tblnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblname' in table 'vw_kotnumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotnumbers.tblnameColumn) = value
            End Set
        End Property

        Public Property companycode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotnumbers.companycodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'vw_kotnumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotnumbers.companycodeColumn) = value
            End Set
        End Property

        Public Property loccode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotnumbers.loccodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'vw_kotnumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotnumbers.loccodeColumn) = value
            End Set
        End Property

        Public Property FLAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotnumbers.FLAGColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FLAG' in table 'vw_kotnumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotnumbers.FLAGColumn) = value
            End Set
        End Property

        Public Function IskotdtNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotnumbers.kotdtColumn)
        End Function

        Public Sub SetkotdtNull()
            Me(Me.tablevw_kotnumbers.kotdtColumn) = Convert.DBNull
        End Sub

        Public Function IstblnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotnumbers.tblnameColumn)
        End Function

        Public Sub SettblnameNull()
            Me(Me.tablevw_kotnumbers.tblnameColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotnumbers.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tablevw_kotnumbers.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotnumbers.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tablevw_kotnumbers.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IsFLAGNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotnumbers.FLAGColumn)
        End Function

        Public Sub SetFLAGNull()
            Me(Me.tablevw_kotnumbers.FLAGColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_kotnumbersRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_kotnumbersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_kotnumbersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_kotnumbersRow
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
