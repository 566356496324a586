Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblorderdtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnOrderNo As DataColumn

        Private columnProductcode As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columndiscount As DataColumn

        Private columnamount As DataColumn

        Private columntaxcode As DataColumn

        Private columntaxrate As DataColumn

        Private columnsno As DataColumn

        Private columnflag As DataColumn

        Private columnBilled As DataColumn

        Private columnTaxAmount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblorderdtls"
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

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property

        Public ReadOnly Property ProductcodeColumn() As DataColumn
            Get
                Return Me.columnProductcode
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

        Public ReadOnly Property discountColumn() As DataColumn
            Get
                Return Me.columndiscount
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

        Public ReadOnly Property taxrateColumn() As DataColumn
            Get
                Return Me.columntaxrate
            End Get
        End Property

        Public ReadOnly Property snoColumn() As DataColumn
            Get
                Return Me.columnsno
            End Get
        End Property

        Public ReadOnly Property flagColumn() As DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property

        Public ReadOnly Property BilledColumn() As DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property

        Public ReadOnly Property TaxAmountColumn() As DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblorderdtlsRow
            Get
                Return CType(Me.Rows(index),tblorderdtlsRow)
            End Get
        End Property

        Public Event tblorderdtlsRowChanging As tblorderdtlsRowChangeEventHandler

        Public Event tblorderdtlsRowChanged As tblorderdtlsRowChangeEventHandler

        Public Event tblorderdtlsRowDeleting As tblorderdtlsRowChangeEventHandler

        Public Event tblorderdtlsRowDeleted As tblorderdtlsRowChangeEventHandler

        Public Overloads Sub AddtblorderdtlsRow(ByVal row As tblorderdtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblorderdtlsRow(ByVal OrderNo As Decimal, ByVal Productcode As Decimal, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal discount As Decimal, ByVal amount As Decimal, ByVal taxcode As Decimal, ByVal taxrate As Decimal, ByVal flag As Decimal, ByVal Billed As Decimal, ByVal TaxAmount As Decimal) As tblorderdtlsRow
            Dim rowtblorderdtlsRow As tblorderdtlsRow = CType(Me.NewRow,tblorderdtlsRow)
            Dim columnValuesArray() As Object = New Object() {OrderNo, Productcode, Qty, Rate, discount, amount, taxcode, taxrate, Nothing, flag, Billed, TaxAmount}
            rowtblorderdtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblorderdtlsRow)
            Return rowtblorderdtlsRow
        End Function

        Public Function FindBysno(ByVal sno As Decimal) As tblorderdtlsRow
            Return CType(Me.Rows.Find(New Object() {sno}),tblorderdtlsRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblorderdtlsDataTable = CType(MyBase.Clone,tblorderdtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblorderdtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnProductcode = MyBase.Columns("Productcode")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntaxcode = MyBase.Columns("taxcode")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columnsno = MyBase.Columns("sno")
            Me.columnflag = MyBase.Columns("flag")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
        End Sub

        Private Sub InitClass()
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnProductcode = New DataColumn("Productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductcode)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntaxcode = New DataColumn("taxcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxcode)
            Me.columntaxrate = New DataColumn("taxrate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxrate)
            Me.columnsno = New DataColumn("sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnsno)
            Me.columnflag = New DataColumn("flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflag)
            Me.columnBilled = New DataColumn("Billed", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnTaxAmount = New DataColumn("TaxAmount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnsno}, true))
            Me.columnsno.AutoIncrement = true
            Me.columnsno.AutoIncrementSeed = -1
            Me.columnsno.AutoIncrementStep = -1
            Me.columnsno.AllowDBNull = false
            Me.columnsno.ReadOnly = true
            Me.columnsno.Unique = true
        End Sub

        Public Function NewtblorderdtlsRow() As tblorderdtlsRow
            Return CType(Me.NewRow,tblorderdtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblorderdtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblorderdtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblorderdtlsRowChanged(Me, New tblorderdtlsRowChangeEvent(CType(e.Row,tblorderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblorderdtlsRowChanging(Me, New tblorderdtlsRowChangeEvent(CType(e.Row,tblorderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblorderdtlsRowDeleted(Me, New tblorderdtlsRowChangeEvent(CType(e.Row,tblorderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblorderdtlsRowDeleting(Me, New tblorderdtlsRowChangeEvent(CType(e.Row,tblorderdtlsRow), e.Action))
        End Sub

        Public Sub RemovetblorderdtlsRow(ByVal row As tblorderdtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblorderdtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblorderdtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblorderdtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblorderdtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblorderdtlsRow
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
    Public Class tblordermstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnOrderNo As DataColumn

        Private columnOrderdt As DataColumn

        Private columncustomerID As DataColumn

        Private columnFlag As DataColumn

        Private columnUSERID As DataColumn

        Private columnSupplierID As DataColumn

        Private columnOrderType As DataColumn

        Private columnCOMPANYCODE As DataColumn

        Private columnLOCCODE As DataColumn

        Private columnBilled As DataColumn

        Private columnpaymode As DataColumn

        Private columnREFDOCNO As DataColumn

        Private columnBillNo As DataColumn

        Private columnBilldt As DataColumn

        Private columndelcharges As DataColumn

        Private columnExcharges As DataColumn

        Private columnGrandTotal As DataColumn

        Private columnOsAmount As DataColumn

        Private columntblid As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblordermst"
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

        Public ReadOnly Property customerIDColumn() As DataColumn
            Get
                Return Me.columncustomerID
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property USERIDColumn() As DataColumn
            Get
                Return Me.columnUSERID
            End Get
        End Property

        Public ReadOnly Property SupplierIDColumn() As DataColumn
            Get
                Return Me.columnSupplierID
            End Get
        End Property

        Public ReadOnly Property OrderTypeColumn() As DataColumn
            Get
                Return Me.columnOrderType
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

        Public ReadOnly Property BilledColumn() As DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property

        Public ReadOnly Property paymodeColumn() As DataColumn
            Get
                Return Me.columnpaymode
            End Get
        End Property

        Public ReadOnly Property REFDOCNOColumn() As DataColumn
            Get
                Return Me.columnREFDOCNO
            End Get
        End Property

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

        Public ReadOnly Property delchargesColumn() As DataColumn
            Get
                Return Me.columndelcharges
            End Get
        End Property

        Public ReadOnly Property ExchargesColumn() As DataColumn
            Get
                Return Me.columnExcharges
            End Get
        End Property

        Public ReadOnly Property GrandTotalColumn() As DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property

        Public ReadOnly Property OsAmountColumn() As DataColumn
            Get
                Return Me.columnOsAmount
            End Get
        End Property

        Public ReadOnly Property tblidColumn() As DataColumn
            Get
                Return Me.columntblid
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblordermstRow
            Get
                Return CType(Me.Rows(index),tblordermstRow)
            End Get
        End Property

        Public Event tblordermstRowChanging As tblordermstRowChangeEventHandler

        Public Event tblordermstRowChanged As tblordermstRowChangeEventHandler

        Public Event tblordermstRowDeleting As tblordermstRowChangeEventHandler

        Public Event tblordermstRowDeleted As tblordermstRowChangeEventHandler

        Public Overloads Sub AddtblordermstRow(ByVal row As tblordermstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblordermstRow(ByVal Orderdt As Date, ByVal customerID As Decimal, ByVal Flag As Decimal, ByVal USERID As Decimal, ByVal SupplierID As Decimal, ByVal OrderType As Decimal, ByVal COMPANYCODE As String, ByVal LOCCODE As String, ByVal Billed As Decimal, ByVal paymode As Decimal, ByVal REFDOCNO As Decimal, ByVal BillNo As Decimal, ByVal Billdt As Date, ByVal delcharges As Decimal, ByVal Excharges As Decimal, ByVal GrandTotal As Decimal, ByVal OsAmount As Decimal, ByVal tblid As Decimal) As tblordermstRow
            Dim rowtblordermstRow As tblordermstRow = CType(Me.NewRow,tblordermstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Orderdt, customerID, Flag, USERID, SupplierID, OrderType, COMPANYCODE, LOCCODE, Billed, paymode, REFDOCNO, BillNo, Billdt, delcharges, Excharges, GrandTotal, OsAmount, tblid}
            rowtblordermstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblordermstRow)
            Return rowtblordermstRow
        End Function

        Public Function FindByOrderNo(ByVal OrderNo As Decimal) As tblordermstRow
            Return CType(Me.Rows.Find(New Object() {OrderNo}),tblordermstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblordermstDataTable = CType(MyBase.Clone,tblordermstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblordermstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnOrderdt = MyBase.Columns("Orderdt")
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnUSERID = MyBase.Columns("USERID")
            Me.columnSupplierID = MyBase.Columns("SupplierID")
            Me.columnOrderType = MyBase.Columns("OrderType")
            Me.columnCOMPANYCODE = MyBase.Columns("COMPANYCODE")
            Me.columnLOCCODE = MyBase.Columns("LOCCODE")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnpaymode = MyBase.Columns("paymode")
            Me.columnREFDOCNO = MyBase.Columns("REFDOCNO")
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnBilldt = MyBase.Columns("Billdt")
            Me.columndelcharges = MyBase.Columns("delcharges")
            Me.columnExcharges = MyBase.Columns("Excharges")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnOsAmount = MyBase.Columns("OsAmount")
            Me.columntblid = MyBase.Columns("tblid")
        End Sub

        Private Sub InitClass()
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnOrderdt = New DataColumn("Orderdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdt)
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnUSERID = New DataColumn("USERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERID)
            Me.columnSupplierID = New DataColumn("SupplierID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierID)
            Me.columnOrderType = New DataColumn("OrderType", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderType)
            Me.columnCOMPANYCODE = New DataColumn("COMPANYCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANYCODE)
            Me.columnLOCCODE = New DataColumn("LOCCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCODE)
            Me.columnBilled = New DataColumn("Billed", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnpaymode = New DataColumn("paymode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode)
            Me.columnREFDOCNO = New DataColumn("REFDOCNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnREFDOCNO)
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnBilldt = New DataColumn("Billdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt)
            Me.columndelcharges = New DataColumn("delcharges", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndelcharges)
            Me.columnExcharges = New DataColumn("Excharges", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExcharges)
            Me.columnGrandTotal = New DataColumn("GrandTotal", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnOsAmount = New DataColumn("OsAmount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOsAmount)
            Me.columntblid = New DataColumn("tblid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblid)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOrderNo}, true))
            Me.columnOrderNo.AutoIncrement = true
            Me.columnOrderNo.AutoIncrementSeed = -1
            Me.columnOrderNo.AutoIncrementStep = -1
            Me.columnOrderNo.AllowDBNull = false
            Me.columnOrderNo.ReadOnly = true
            Me.columnOrderNo.Unique = true
            Me.columnCOMPANYCODE.MaxLength = 50
            Me.columnLOCCODE.MaxLength = 50
        End Sub

        Public Function NewtblordermstRow() As tblordermstRow
            Return CType(Me.NewRow,tblordermstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblordermstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblordermstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblordermstRowChanged(Me, New tblordermstRowChangeEvent(CType(e.Row,tblordermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblordermstRowChanging(Me, New tblordermstRowChangeEvent(CType(e.Row,tblordermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblordermstRowDeleted(Me, New tblordermstRowChangeEvent(CType(e.Row,tblordermstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblordermstRowDeleting(Me, New tblordermstRowChangeEvent(CType(e.Row,tblordermstRow), e.Action))
        End Sub

        Public Sub RemovetblordermstRow(ByVal row As tblordermstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblordermstDataTable")
        End Function
    End Class

    Partial Public Class tblordermstRow
        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblordermst.GrandTotalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GrandTotal' in table 'tblordermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblordermst.GrandTotalColumn) = value
            End Set
        End Property

        Public Property OsAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblordermst.OsAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OsAmount' in table 'tblordermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblordermst.OsAmountColumn) = value
            End Set
        End Property

        Public Property tblid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblordermst.tblidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblid' in table 'tblordermst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblordermst.tblidColumn) = value
            End Set
        End Property

        Public Function IsOrderdtNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.OrderdtColumn)
        End Function

        Public Sub SetOrderdtNull()
            Me(Me.tabletblordermst.OrderdtColumn) = Convert.DBNull
        End Sub

        Public Function IscustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.customerIDColumn)
        End Function

        Public Sub SetcustomerIDNull()
            Me(Me.tabletblordermst.customerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tabletblordermst.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsUSERIDNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.USERIDColumn)
        End Function

        Public Sub SetUSERIDNull()
            Me(Me.tabletblordermst.USERIDColumn) = Convert.DBNull
        End Sub

        Public Function IsSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.SupplierIDColumn)
        End Function

        Public Sub SetSupplierIDNull()
            Me(Me.tabletblordermst.SupplierIDColumn) = Convert.DBNull
        End Sub

        Public Function IsOrderTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.OrderTypeColumn)
        End Function

        Public Sub SetOrderTypeNull()
            Me(Me.tabletblordermst.OrderTypeColumn) = Convert.DBNull
        End Sub

        Public Function IsCOMPANYCODENull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.COMPANYCODEColumn)
        End Function

        Public Sub SetCOMPANYCODENull()
            Me(Me.tabletblordermst.COMPANYCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsLOCCODENull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.LOCCODEColumn)
        End Function

        Public Sub SetLOCCODENull()
            Me(Me.tabletblordermst.LOCCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsBilledNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.BilledColumn)
        End Function

        Public Sub SetBilledNull()
            Me(Me.tabletblordermst.BilledColumn) = Convert.DBNull
        End Sub

        Public Function IspaymodeNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.paymodeColumn)
        End Function

        Public Sub SetpaymodeNull()
            Me(Me.tabletblordermst.paymodeColumn) = Convert.DBNull
        End Sub

        Public Function IsREFDOCNONull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.REFDOCNOColumn)
        End Function

        Public Sub SetREFDOCNONull()
            Me(Me.tabletblordermst.REFDOCNOColumn) = Convert.DBNull
        End Sub

        Public Function IsBillNoNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.BillNoColumn)
        End Function

        Public Sub SetBillNoNull()
            Me(Me.tabletblordermst.BillNoColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tabletblordermst.BilldtColumn) = Convert.DBNull
        End Sub

        Public Function IsdelchargesNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.delchargesColumn)
        End Function

        Public Sub SetdelchargesNull()
            Me(Me.tabletblordermst.delchargesColumn) = Convert.DBNull
        End Sub

        Public Function IsExchargesNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.ExchargesColumn)
        End Function

        Public Sub SetExchargesNull()
            Me(Me.tabletblordermst.ExchargesColumn) = Convert.DBNull
        End Sub

        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.GrandTotalColumn)
        End Function

        Public Sub SetGrandTotalNull()
            Me(Me.tabletblordermst.GrandTotalColumn) = Convert.DBNull
        End Sub

        Public Function IsOsAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.OsAmountColumn)
        End Function

        Public Sub SetOsAmountNull()
            Me(Me.tabletblordermst.OsAmountColumn) = Convert.DBNull
        End Sub

        Public Function IstblidNull() As Boolean
            Return Me.IsNull(Me.tabletblordermst.tblidColumn)
        End Function

        Public Sub SettblidNull()
            Me(Me.tabletblordermst.tblidColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblordermstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblordermstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblordermstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblordermstRow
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
    Public Class tblpaymodeDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnpaymode As DataColumn

        Private columnPaymodeName As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblpaymode"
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

        Public ReadOnly Property paymodeColumn() As DataColumn
            Get
                Return Me.columnpaymode
            End Get
        End Property

        Public ReadOnly Property PaymodeNameColumn() As DataColumn
            Get
                Return Me.columnPaymodeName
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpaymodeRow
            Get
                Return CType(Me.Rows(index),tblpaymodeRow)
            End Get
        End Property

        Public Event tblpaymodeRowChanging As tblpaymodeRowChangeEventHandler

        Public Event tblpaymodeRowChanged As tblpaymodeRowChangeEventHandler

        Public Event tblpaymodeRowDeleting As tblpaymodeRowChangeEventHandler

        Public Event tblpaymodeRowDeleted As tblpaymodeRowChangeEventHandler

        Public Overloads Sub AddtblpaymodeRow(ByVal row As tblpaymodeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblpaymodeRow(ByVal paymode As Decimal, ByVal PaymodeName As String) As tblpaymodeRow
            Dim rowtblpaymodeRow As tblpaymodeRow = CType(Me.NewRow,tblpaymodeRow)
            Dim columnValuesArray() As Object = New Object() {paymode, PaymodeName}
            rowtblpaymodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpaymodeRow)
            Return rowtblpaymodeRow
        End Function

        Public Function FindBypaymode(ByVal paymode As Decimal) As tblpaymodeRow
            Return CType(Me.Rows.Find(New Object() {paymode}),tblpaymodeRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblpaymodeDataTable = CType(MyBase.Clone,tblpaymodeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblpaymodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnpaymode = MyBase.Columns("paymode")
            Me.columnPaymodeName = MyBase.Columns("PaymodeName")
        End Sub

        Private Sub InitClass()
            Me.columnpaymode = New DataColumn("paymode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode)
            Me.columnPaymodeName = New DataColumn("PaymodeName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymodeName)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnpaymode}, true))
            Me.columnpaymode.AllowDBNull = false
            Me.columnpaymode.Unique = true
            Me.columnPaymodeName.MaxLength = 50
        End Sub

        Public Function NewtblpaymodeRow() As tblpaymodeRow
            Return CType(Me.NewRow,tblpaymodeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblpaymodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblpaymodeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblpaymodeRowChanged(Me, New tblpaymodeRowChangeEvent(CType(e.Row,tblpaymodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblpaymodeRowChanging(Me, New tblpaymodeRowChangeEvent(CType(e.Row,tblpaymodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblpaymodeRowDeleted(Me, New tblpaymodeRowChangeEvent(CType(e.Row,tblpaymodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblpaymodeRowDeleting(Me, New tblpaymodeRowChangeEvent(CType(e.Row,tblpaymodeRow), e.Action))
        End Sub

        Public Sub RemovetblpaymodeRow(ByVal row As tblpaymodeRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblpaymodeDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblpaymodeRow
        Inherits DataRow

        Private tabletblpaymode As tblpaymodeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblpaymode = CType(Me.Table,tblpaymodeDataTable)
        End Sub

        Public Property paymode() As Decimal
            Get
                Return CType(Me(Me.tabletblpaymode.paymodeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblpaymode.paymodeColumn) = value
            End Set
        End Property

        Public Property PaymodeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpaymode.PaymodeNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PaymodeName' in table 'tblpaymode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpaymode.PaymodeNameColumn) = value
            End Set
        End Property

        Public Function IsPaymodeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblpaymode.PaymodeNameColumn)
        End Function

        Public Sub SetPaymodeNameNull()
            Me(Me.tabletblpaymode.PaymodeNameColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblpaymodeRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblpaymodeRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblpaymodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblpaymodeRow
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
    Public Class tblphlogDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSno As DataColumn

        Private columnPhoneNumber As DataColumn

        Private columnisRead As DataColumn

        Private columnlogdt As DataColumn

        Private columnLoccode As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblphlog"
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

        Public ReadOnly Property SnoColumn() As DataColumn
            Get
                Return Me.columnSno
            End Get
        End Property

        Public ReadOnly Property PhoneNumberColumn() As DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property

        Public ReadOnly Property isReadColumn() As DataColumn
            Get
                Return Me.columnisRead
            End Get
        End Property

        Public ReadOnly Property logdtColumn() As DataColumn
            Get
                Return Me.columnlogdt
            End Get
        End Property

        Public ReadOnly Property LoccodeColumn() As DataColumn
            Get
                Return Me.columnLoccode
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblphlogRow
            Get
                Return CType(Me.Rows(index),tblphlogRow)
            End Get
        End Property

        Public Event tblphlogRowChanging As tblphlogRowChangeEventHandler

        Public Event tblphlogRowChanged As tblphlogRowChangeEventHandler

        Public Event tblphlogRowDeleting As tblphlogRowChangeEventHandler

        Public Event tblphlogRowDeleted As tblphlogRowChangeEventHandler

        Public Overloads Sub AddtblphlogRow(ByVal row As tblphlogRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblphlogRow(ByVal PhoneNumber As String, ByVal isRead As Decimal, ByVal logdt As Date, ByVal Loccode As Decimal) As tblphlogRow
            Dim rowtblphlogRow As tblphlogRow = CType(Me.NewRow,tblphlogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PhoneNumber, isRead, logdt, Loccode}
            rowtblphlogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblphlogRow)
            Return rowtblphlogRow
        End Function

        Public Function FindBySno(ByVal Sno As Decimal) As tblphlogRow
            Return CType(Me.Rows.Find(New Object() {Sno}),tblphlogRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblphlogDataTable = CType(MyBase.Clone,tblphlogDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblphlogDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnisRead = MyBase.Columns("isRead")
            Me.columnlogdt = MyBase.Columns("logdt")
            Me.columnLoccode = MyBase.Columns("Loccode")
        End Sub

        Private Sub InitClass()
            Me.columnSno = New DataColumn("Sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnPhoneNumber = New DataColumn("PhoneNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnisRead = New DataColumn("isRead", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnisRead)
            Me.columnlogdt = New DataColumn("logdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnlogdt)
            Me.columnLoccode = New DataColumn("Loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLoccode)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSno}, true))
            Me.columnSno.AutoIncrement = true
            Me.columnSno.AutoIncrementSeed = -1
            Me.columnSno.AutoIncrementStep = -1
            Me.columnSno.AllowDBNull = false
            Me.columnSno.ReadOnly = true
            Me.columnSno.Unique = true
            Me.columnPhoneNumber.MaxLength = 50
        End Sub

        Public Function NewtblphlogRow() As tblphlogRow
            Return CType(Me.NewRow,tblphlogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblphlogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblphlogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblphlogRowChanged(Me, New tblphlogRowChangeEvent(CType(e.Row,tblphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblphlogRowChanging(Me, New tblphlogRowChangeEvent(CType(e.Row,tblphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblphlogRowDeleted(Me, New tblphlogRowChangeEvent(CType(e.Row,tblphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblphlogRowDeleting(Me, New tblphlogRowChangeEvent(CType(e.Row,tblphlogRow), e.Action))
        End Sub

        Public Sub RemovetblphlogRow(ByVal row As tblphlogRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblphlogDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblphlogRow
        Inherits DataRow

        Private tabletblphlog As tblphlogDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblphlog = CType(Me.Table,tblphlogDataTable)
        End Sub

        Public Property Sno() As Decimal
            Get
                Return CType(Me(Me.tabletblphlog.SnoColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblphlog.SnoColumn) = value
            End Set
        End Property

        Public Property PhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblphlog.PhoneNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PhoneNumber' in table 'tblphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblphlog.PhoneNumberColumn) = value
            End Set
        End Property

        Public Property isRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblphlog.isReadColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'isRead' in table 'tblphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblphlog.isReadColumn) = value
            End Set
        End Property

        Public Property logdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblphlog.logdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'logdt' in table 'tblphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblphlog.logdtColumn) = value
            End Set
        End Property

        Public Property Loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblphlog.LoccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Loccode' in table 'tblphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblphlog.LoccodeColumn) = value
            End Set
        End Property

        Public Function IsPhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblphlog.PhoneNumberColumn)
        End Function

        Public Sub SetPhoneNumberNull()
            Me(Me.tabletblphlog.PhoneNumberColumn) = Convert.DBNull
        End Sub

        Public Function IsisReadNull() As Boolean
            Return Me.IsNull(Me.tabletblphlog.isReadColumn)
        End Function

        Public Sub SetisReadNull()
            Me(Me.tabletblphlog.isReadColumn) = Convert.DBNull
        End Sub

        Public Function IslogdtNull() As Boolean
            Return Me.IsNull(Me.tabletblphlog.logdtColumn)
        End Function

        Public Sub SetlogdtNull()
            Me(Me.tabletblphlog.logdtColumn) = Convert.DBNull
        End Sub

        Public Function IsLoccodeNull() As Boolean
            Return Me.IsNull(Me.tabletblphlog.LoccodeColumn)
        End Function

        Public Sub SetLoccodeNull()
            Me(Me.tabletblphlog.LoccodeColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblphlogRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblphlogRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblphlogRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblphlogRow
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
