Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_billprintingDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnDaddressline1 As DataColumn

        Private columnDaddressline2 As DataColumn

        Private columnDaddressline3 As DataColumn

        Private columnDcity As DataColumn

        Private columnDdistrict As DataColumn

        Private columnDstate As DataColumn

        Private columnPh1 As DataColumn

        Private columnph2 As DataColumn

        Private columnph3 As DataColumn

        Private columnph4 As DataColumn

        Private columnph5 As DataColumn

        Private columnOrderNo As DataColumn

        Private columnBillNo As DataColumn

        Private columnBilldt As DataColumn

        Private columndelcharges As DataColumn

        Private columnExcharges As DataColumn

        Private columnGrandTotal As DataColumn

        Private columnBilled As DataColumn

        Private columnProductcode As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columndiscount As DataColumn

        Private columnamount As DataColumn

        Private columntaxrate As DataColumn

        Private columnTaxAmount As DataColumn

        Private columnFlag As DataColumn

        Private columnOrderdt1 As DataColumn

        Private columnlocname As DataColumn

        Private columnAddress1 As DataColumn

        Private columnAddress2 As DataColumn

        Private columnCity As DataColumn

        Private columnState As DataColumn

        Private columnPh As DataColumn

        Private columnPincode As DataColumn

        Private columnEmailID As DataColumn

        Private columnLoccTag As DataColumn

        Private columnTinNo As DataColumn

        Private columncompanyName As DataColumn

        Private columnBilldt1 As DataColumn

        Private columnCOMPANYCODE As DataColumn

        Private columnLOCCODE As DataColumn

        Private columnFLAGSTATUS As DataColumn

        Private columntblname As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_billprinting"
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

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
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

        Public ReadOnly Property BilledColumn() As DataColumn
            Get
                Return Me.columnBilled
            End Get
        End Property

        Public ReadOnly Property ProductcodeColumn() As DataColumn
            Get
                Return Me.columnProductcode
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

        Public ReadOnly Property taxrateColumn() As DataColumn
            Get
                Return Me.columntaxrate
            End Get
        End Property

        Public ReadOnly Property TaxAmountColumn() As DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property Orderdt1Column() As DataColumn
            Get
                Return Me.columnOrderdt1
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

        Public ReadOnly Property PhColumn() As DataColumn
            Get
                Return Me.columnPh
            End Get
        End Property

        Public ReadOnly Property PincodeColumn() As DataColumn
            Get
                Return Me.columnPincode
            End Get
        End Property

        Public ReadOnly Property EmailIDColumn() As DataColumn
            Get
                Return Me.columnEmailID
            End Get
        End Property

        Public ReadOnly Property LoccTagColumn() As DataColumn
            Get
                Return Me.columnLoccTag
            End Get
        End Property

        Public ReadOnly Property TinNoColumn() As DataColumn
            Get
                Return Me.columnTinNo
            End Get
        End Property

        Public ReadOnly Property companyNameColumn() As DataColumn
            Get
                Return Me.columncompanyName
            End Get
        End Property

        Public ReadOnly Property Billdt1Column() As DataColumn
            Get
                Return Me.columnBilldt1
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

        Public ReadOnly Property FLAGSTATUSColumn() As DataColumn
            Get
                Return Me.columnFLAGSTATUS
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_billprintingRow
            Get
                Return CType(Me.Rows(index),vw_billprintingRow)
            End Get
        End Property

        Public Event vw_billprintingRowChanging As vw_billprintingRowChangeEventHandler

        Public Event vw_billprintingRowChanged As vw_billprintingRowChangeEventHandler

        Public Event vw_billprintingRowDeleting As vw_billprintingRowChangeEventHandler

        Public Event vw_billprintingRowDeleted As vw_billprintingRowChangeEventHandler

        Public Overloads Sub Addvw_billprintingRow(ByVal row As vw_billprintingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_billprintingRow(ByVal CUSTOMERID As Decimal, ByVal CustomerName As String, ByVal Daddressline1 As String, ByVal Daddressline2 As String, ByVal Daddressline3 As String, ByVal Dcity As String, ByVal Ddistrict As String, ByVal Dstate As String, ByVal Ph1 As String, ByVal ph2 As String, ByVal ph3 As String, ByVal ph4 As String, ByVal ph5 As String, ByVal OrderNo As Decimal, ByVal BillNo As Decimal, ByVal Billdt As Date, ByVal delcharges As Decimal, ByVal Excharges As Decimal, ByVal GrandTotal As Decimal, ByVal Billed As Decimal, ByVal Productcode As Decimal, ByVal ProductName As String, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal discount As Decimal, ByVal amount As Decimal, ByVal taxrate As Decimal, ByVal TaxAmount As Decimal, ByVal Flag As Decimal, ByVal Orderdt1 As String, ByVal locname As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Ph As String, ByVal Pincode As String, ByVal EmailID As String, ByVal LoccTag As String, ByVal TinNo As String, ByVal companyName As String, ByVal Billdt1 As String, ByVal COMPANYCODE As String, ByVal LOCCODE As String, ByVal FLAGSTATUS As String, ByVal tblname As String) As vw_billprintingRow
            Dim rowvw_billprintingRow As vw_billprintingRow = CType(Me.NewRow,vw_billprintingRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMERID, CustomerName, Daddressline1, Daddressline2, Daddressline3, Dcity, Ddistrict, Dstate, Ph1, ph2, ph3, ph4, ph5, OrderNo, BillNo, Billdt, delcharges, Excharges, GrandTotal, Billed, Productcode, ProductName, Qty, Rate, discount, amount, taxrate, TaxAmount, Flag, Orderdt1, locname, Address1, Address2, City, State, Ph, Pincode, EmailID, LoccTag, TinNo, companyName, Billdt1, COMPANYCODE, LOCCODE, FLAGSTATUS, tblname}
            rowvw_billprintingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_billprintingRow)
            Return rowvw_billprintingRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_billprintingDataTable = CType(MyBase.Clone,vw_billprintingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_billprintingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnDaddressline1 = MyBase.Columns("Daddressline1")
            Me.columnDaddressline2 = MyBase.Columns("Daddressline2")
            Me.columnDaddressline3 = MyBase.Columns("Daddressline3")
            Me.columnDcity = MyBase.Columns("Dcity")
            Me.columnDdistrict = MyBase.Columns("Ddistrict")
            Me.columnDstate = MyBase.Columns("Dstate")
            Me.columnPh1 = MyBase.Columns("Ph1")
            Me.columnph2 = MyBase.Columns("ph2")
            Me.columnph3 = MyBase.Columns("ph3")
            Me.columnph4 = MyBase.Columns("ph4")
            Me.columnph5 = MyBase.Columns("ph5")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnBilldt = MyBase.Columns("Billdt")
            Me.columndelcharges = MyBase.Columns("delcharges")
            Me.columnExcharges = MyBase.Columns("Excharges")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnProductcode = MyBase.Columns("Productcode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnOrderdt1 = MyBase.Columns("Orderdt1")
            Me.columnlocname = MyBase.Columns("locname")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPh = MyBase.Columns("Ph")
            Me.columnPincode = MyBase.Columns("Pincode")
            Me.columnEmailID = MyBase.Columns("EmailID")
            Me.columnLoccTag = MyBase.Columns("LoccTag")
            Me.columnTinNo = MyBase.Columns("TinNo")
            Me.columncompanyName = MyBase.Columns("companyName")
            Me.columnBilldt1 = MyBase.Columns("Billdt1")
            Me.columnCOMPANYCODE = MyBase.Columns("COMPANYCODE")
            Me.columnLOCCODE = MyBase.Columns("LOCCODE")
            Me.columnFLAGSTATUS = MyBase.Columns("FLAGSTATUS")
            Me.columntblname = MyBase.Columns("tblname")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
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
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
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
            Me.columnBilled = New DataColumn("Billed", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnProductcode = New DataColumn("Productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductcode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntaxrate = New DataColumn("taxrate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxrate)
            Me.columnTaxAmount = New DataColumn("TaxAmount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnOrderdt1 = New DataColumn("Orderdt1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdt1)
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
            Me.columnPh = New DataColumn("Ph", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPh)
            Me.columnPincode = New DataColumn("Pincode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPincode)
            Me.columnEmailID = New DataColumn("EmailID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailID)
            Me.columnLoccTag = New DataColumn("LoccTag", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLoccTag)
            Me.columnTinNo = New DataColumn("TinNo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTinNo)
            Me.columncompanyName = New DataColumn("companyName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyName)
            Me.columnBilldt1 = New DataColumn("Billdt1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt1)
            Me.columnCOMPANYCODE = New DataColumn("COMPANYCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANYCODE)
            Me.columnLOCCODE = New DataColumn("LOCCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCODE)
            Me.columnFLAGSTATUS = New DataColumn("FLAGSTATUS", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAGSTATUS)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columnCUSTOMERID.AllowDBNull = false
            Me.columnCustomerName.MaxLength = 50
            Me.columnDaddressline1.MaxLength = 50
            Me.columnDaddressline2.MaxLength = 50
            Me.columnDaddressline3.MaxLength = 50
            Me.columnDcity.MaxLength = 50
            Me.columnDdistrict.MaxLength = 50
            Me.columnDstate.MaxLength = 50
            Me.columnPh1.MaxLength = 50
            Me.columnph2.MaxLength = 50
            Me.columnph3.MaxLength = 50
            Me.columnph4.MaxLength = 50
            Me.columnph5.MaxLength = 50
            Me.columnOrderNo.AllowDBNull = false
            Me.columnProductName.MaxLength = 50
            Me.columnOrderdt1.MaxLength = 30
        End Sub

        Public Function Newvw_billprintingRow() As vw_billprintingRow
            Return CType(Me.NewRow,vw_billprintingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_billprintingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_billprintingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_billprintingRowChanged(Me, New vw_billprintingRowChangeEvent(CType(e.Row,vw_billprintingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_billprintingRowChanging(Me, New vw_billprintingRowChangeEvent(CType(e.Row,vw_billprintingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_billprintingRowDeleted(Me, New vw_billprintingRowChangeEvent(CType(e.Row,vw_billprintingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_billprintingRowDeleting(Me, New vw_billprintingRowChangeEvent(CType(e.Row,vw_billprintingRow), e.Action))
        End Sub

        Public Sub Removevw_billprintingRow(ByVal row As vw_billprintingRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_billprintingDataTable")
        End Function
    End Class

    Partial Public Class vw_billprintingRow
        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.FlagColumn) = value
            End Set
        End Property

        Public Property Orderdt1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.Orderdt1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Orderdt1' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.Orderdt1Column) = value
            End Set
        End Property

        Public Property locname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.locnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'locname' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.locnameColumn) = value
            End Set
        End Property

        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.Address1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.Address1Column) = value
            End Set
        End Property

        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.Address2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.Address2Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.CityColumn) = value
            End Set
        End Property

        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.StateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.StateColumn) = value
            End Set
        End Property

        Public Property Ph() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.PhColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ph' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.PhColumn) = value
            End Set
        End Property

        Public Property Pincode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.PincodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Pincode' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.PincodeColumn) = value
            End Set
        End Property

        Public Property EmailID() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.EmailIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailID' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.EmailIDColumn) = value
            End Set
        End Property

        Public Property LoccTag() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.LoccTagColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LoccTag' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.LoccTagColumn) = value
            End Set
        End Property

        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.TinNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TinNo' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.TinNoColumn) = value
            End Set
        End Property

        Public Property companyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.companyNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companyName' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.companyNameColumn) = value
            End Set
        End Property

        Public Property Billdt1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.Billdt1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billdt1' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.Billdt1Column) = value
            End Set
        End Property

        Public Property COMPANYCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.COMPANYCODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COMPANYCODE' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.COMPANYCODEColumn) = value
            End Set
        End Property

        Public Property LOCCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.LOCCODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LOCCODE' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.LOCCODEColumn) = value
            End Set
        End Property

        Public Property FLAGSTATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.FLAGSTATUSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FLAGSTATUS' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.FLAGSTATUSColumn) = value
            End Set
        End Property

        Public Property tblname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billprinting.tblnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblname' in table 'vw_billprinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billprinting.tblnameColumn) = value
            End Set
        End Property

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tablevw_billprinting.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsDaddressline1Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Daddressline1Column)
        End Function

        Public Sub SetDaddressline1Null()
            Me(Me.tablevw_billprinting.Daddressline1Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline2Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Daddressline2Column)
        End Function

        Public Sub SetDaddressline2Null()
            Me(Me.tablevw_billprinting.Daddressline2Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline3Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Daddressline3Column)
        End Function

        Public Sub SetDaddressline3Null()
            Me(Me.tablevw_billprinting.Daddressline3Column) = Convert.DBNull
        End Sub

        Public Function IsDcityNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.DcityColumn)
        End Function

        Public Sub SetDcityNull()
            Me(Me.tablevw_billprinting.DcityColumn) = Convert.DBNull
        End Sub

        Public Function IsDdistrictNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.DdistrictColumn)
        End Function

        Public Sub SetDdistrictNull()
            Me(Me.tablevw_billprinting.DdistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsDstateNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.DstateColumn)
        End Function

        Public Sub SetDstateNull()
            Me(Me.tablevw_billprinting.DstateColumn) = Convert.DBNull
        End Sub

        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Ph1Column)
        End Function

        Public Sub SetPh1Null()
            Me(Me.tablevw_billprinting.Ph1Column) = Convert.DBNull
        End Sub

        Public Function Isph2Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ph2Column)
        End Function

        Public Sub Setph2Null()
            Me(Me.tablevw_billprinting.ph2Column) = Convert.DBNull
        End Sub

        Public Function Isph3Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ph3Column)
        End Function

        Public Sub Setph3Null()
            Me(Me.tablevw_billprinting.ph3Column) = Convert.DBNull
        End Sub

        Public Function Isph4Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ph4Column)
        End Function

        Public Sub Setph4Null()
            Me(Me.tablevw_billprinting.ph4Column) = Convert.DBNull
        End Sub

        Public Function Isph5Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ph5Column)
        End Function

        Public Sub Setph5Null()
            Me(Me.tablevw_billprinting.ph5Column) = Convert.DBNull
        End Sub

        Public Function IsBillNoNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.BillNoColumn)
        End Function

        Public Sub SetBillNoNull()
            Me(Me.tablevw_billprinting.BillNoColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tablevw_billprinting.BilldtColumn) = Convert.DBNull
        End Sub

        Public Function IsdelchargesNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.delchargesColumn)
        End Function

        Public Sub SetdelchargesNull()
            Me(Me.tablevw_billprinting.delchargesColumn) = Convert.DBNull
        End Sub

        Public Function IsExchargesNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ExchargesColumn)
        End Function

        Public Sub SetExchargesNull()
            Me(Me.tablevw_billprinting.ExchargesColumn) = Convert.DBNull
        End Sub

        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.GrandTotalColumn)
        End Function

        Public Sub SetGrandTotalNull()
            Me(Me.tablevw_billprinting.GrandTotalColumn) = Convert.DBNull
        End Sub

        Public Function IsBilledNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.BilledColumn)
        End Function

        Public Sub SetBilledNull()
            Me(Me.tablevw_billprinting.BilledColumn) = Convert.DBNull
        End Sub

        Public Function IsProductcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ProductcodeColumn)
        End Function

        Public Sub SetProductcodeNull()
            Me(Me.tablevw_billprinting.ProductcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_billprinting.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablevw_billprinting.QtyColumn) = Convert.DBNull
        End Sub

        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.RateColumn)
        End Function

        Public Sub SetRateNull()
            Me(Me.tablevw_billprinting.RateColumn) = Convert.DBNull
        End Sub

        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.discountColumn)
        End Function

        Public Sub SetdiscountNull()
            Me(Me.tablevw_billprinting.discountColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_billprinting.amountColumn) = Convert.DBNull
        End Sub

        Public Function IstaxrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.taxrateColumn)
        End Function

        Public Sub SettaxrateNull()
            Me(Me.tablevw_billprinting.taxrateColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxAmountNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.TaxAmountColumn)
        End Function

        Public Sub SetTaxAmountNull()
            Me(Me.tablevw_billprinting.TaxAmountColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tablevw_billprinting.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsOrderdt1Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Orderdt1Column)
        End Function

        Public Sub SetOrderdt1Null()
            Me(Me.tablevw_billprinting.Orderdt1Column) = Convert.DBNull
        End Sub

        Public Function IslocnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.locnameColumn)
        End Function

        Public Sub SetlocnameNull()
            Me(Me.tablevw_billprinting.locnameColumn) = Convert.DBNull
        End Sub

        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Address1Column)
        End Function

        Public Sub SetAddress1Null()
            Me(Me.tablevw_billprinting.Address1Column) = Convert.DBNull
        End Sub

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Address2Column)
        End Function

        Public Sub SetAddress2Null()
            Me(Me.tablevw_billprinting.Address2Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tablevw_billprinting.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tablevw_billprinting.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsPhNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.PhColumn)
        End Function

        Public Sub SetPhNull()
            Me(Me.tablevw_billprinting.PhColumn) = Convert.DBNull
        End Sub

        Public Function IsPincodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.PincodeColumn)
        End Function

        Public Sub SetPincodeNull()
            Me(Me.tablevw_billprinting.PincodeColumn) = Convert.DBNull
        End Sub

        Public Function IsEmailIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.EmailIDColumn)
        End Function

        Public Sub SetEmailIDNull()
            Me(Me.tablevw_billprinting.EmailIDColumn) = Convert.DBNull
        End Sub

        Public Function IsLoccTagNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.LoccTagColumn)
        End Function

        Public Sub SetLoccTagNull()
            Me(Me.tablevw_billprinting.LoccTagColumn) = Convert.DBNull
        End Sub

        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.TinNoColumn)
        End Function

        Public Sub SetTinNoNull()
            Me(Me.tablevw_billprinting.TinNoColumn) = Convert.DBNull
        End Sub

        Public Function IscompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.companyNameColumn)
        End Function

        Public Sub SetcompanyNameNull()
            Me(Me.tablevw_billprinting.companyNameColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldt1Null() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.Billdt1Column)
        End Function

        Public Sub SetBilldt1Null()
            Me(Me.tablevw_billprinting.Billdt1Column) = Convert.DBNull
        End Sub

        Public Function IsCOMPANYCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.COMPANYCODEColumn)
        End Function

        Public Sub SetCOMPANYCODENull()
            Me(Me.tablevw_billprinting.COMPANYCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsLOCCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.LOCCODEColumn)
        End Function

        Public Sub SetLOCCODENull()
            Me(Me.tablevw_billprinting.LOCCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsFLAGSTATUSNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.FLAGSTATUSColumn)
        End Function

        Public Sub SetFLAGSTATUSNull()
            Me(Me.tablevw_billprinting.FLAGSTATUSColumn) = Convert.DBNull
        End Sub

        Public Function IstblnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billprinting.tblnameColumn)
        End Function

        Public Sub SettblnameNull()
            Me(Me.tablevw_billprinting.tblnameColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_billprintingRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_billprintingRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_billprintingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_billprintingRow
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
