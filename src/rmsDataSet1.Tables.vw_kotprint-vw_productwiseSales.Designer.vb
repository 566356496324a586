Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_kotprintDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnKotno As DataColumn

        Private columnkotdt As DataColumn

        Private columntblname As DataColumn

        Private columnproductname As DataColumn

        Private columnqty As DataColumn

        Private columnrate As DataColumn

        Private columndiscount As DataColumn

        Private columntaxrate As DataColumn

        Private columnAmount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_kotprint"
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

        Public ReadOnly Property KotnoColumn() As DataColumn
            Get
                Return Me.columnKotno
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

        Public ReadOnly Property productnameColumn() As DataColumn
            Get
                Return Me.columnproductname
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

        Public ReadOnly Property discountColumn() As DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property

        Public ReadOnly Property taxrateColumn() As DataColumn
            Get
                Return Me.columntaxrate
            End Get
        End Property

        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_kotprintRow
            Get
                Return CType(Me.Rows(index),vw_kotprintRow)
            End Get
        End Property

        Public Event vw_kotprintRowChanging As vw_kotprintRowChangeEventHandler

        Public Event vw_kotprintRowChanged As vw_kotprintRowChangeEventHandler

        Public Event vw_kotprintRowDeleting As vw_kotprintRowChangeEventHandler

        Public Event vw_kotprintRowDeleted As vw_kotprintRowChangeEventHandler

        Public Overloads Sub Addvw_kotprintRow(ByVal row As vw_kotprintRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_kotprintRow(ByVal Kotno As String, ByVal kotdt As Date, ByVal tblname As String, ByVal productname As String, ByVal qty As Decimal, ByVal rate As Decimal, ByVal discount As Decimal, ByVal taxrate As Decimal, ByVal Amount As Decimal) As vw_kotprintRow
            Dim rowvw_kotprintRow As vw_kotprintRow = CType(Me.NewRow,vw_kotprintRow)
            Dim columnValuesArray() As Object = New Object() {Kotno, kotdt, tblname, productname, qty, rate, discount, taxrate, Amount}
            rowvw_kotprintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_kotprintRow)
            Return rowvw_kotprintRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_kotprintDataTable = CType(MyBase.Clone,vw_kotprintDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_kotprintDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKotno = MyBase.Columns("Kotno")
            Me.columnkotdt = MyBase.Columns("kotdt")
            Me.columntblname = MyBase.Columns("tblname")
            Me.columnproductname = MyBase.Columns("productname")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnrate = MyBase.Columns("rate")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columnAmount = MyBase.Columns("Amount")
        End Sub

        Private Sub InitClass()
            Me.columnKotno = New DataColumn("Kotno", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKotno)
            Me.columnkotdt = New DataColumn("kotdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotdt)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columnproductname = New DataColumn("productname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnproductname)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnrate = New DataColumn("rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columntaxrate = New DataColumn("taxrate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxrate)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnKotno.AllowDBNull = false
        End Sub

        Public Function Newvw_kotprintRow() As vw_kotprintRow
            Return CType(Me.NewRow,vw_kotprintRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_kotprintRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_kotprintRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_kotprintRowChanged(Me, New vw_kotprintRowChangeEvent(CType(e.Row,vw_kotprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_kotprintRowChanging(Me, New vw_kotprintRowChangeEvent(CType(e.Row,vw_kotprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_kotprintRowDeleted(Me, New vw_kotprintRowChangeEvent(CType(e.Row,vw_kotprintRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_kotprintRowDeleting(Me, New vw_kotprintRowChangeEvent(CType(e.Row,vw_kotprintRow), e.Action))
        End Sub

        Public Sub Removevw_kotprintRow(ByVal row As vw_kotprintRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_kotprintDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_kotprintRow
        Inherits DataRow

        Private tablevw_kotprint As vw_kotprintDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_kotprint = CType(Me.Table,vw_kotprintDataTable)
        End Sub

        Public Property Kotno() As String
            Get
                Return CType(Me(Me.tablevw_kotprint.KotnoColumn),String)
            End Get
            Set
                Me(Me.tablevw_kotprint.KotnoColumn) = value
            End Set
        End Property

        Public Property kotdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.kotdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'kotdt' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.kotdtColumn) = value
            End Set
        End Property

        Public Property tblname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.tblnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblname' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.tblnameColumn) = value
            End Set
        End Property

        Public Property productname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.productnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'productname' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.productnameColumn) = value
            End Set
        End Property

        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.qtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qty' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.qtyColumn) = value
            End Set
        End Property

        Public Property rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.rateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'rate' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.rateColumn) = value
            End Set
        End Property

        Public Property discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.discountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'discount' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.discountColumn) = value
            End Set
        End Property

        Public Property taxrate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.taxrateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'taxrate' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.taxrateColumn) = value
            End Set
        End Property

        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_kotprint.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'vw_kotprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_kotprint.AmountColumn) = value
            End Set
        End Property

        Public Function IskotdtNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.kotdtColumn)
        End Function

        Public Sub SetkotdtNull()
            Me(Me.tablevw_kotprint.kotdtColumn) = Convert.DBNull
        End Sub

        Public Function IstblnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.tblnameColumn)
        End Function

        Public Sub SettblnameNull()
            Me(Me.tablevw_kotprint.tblnameColumn) = Convert.DBNull
        End Sub

        Public Function IsproductnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.productnameColumn)
        End Function

        Public Sub SetproductnameNull()
            Me(Me.tablevw_kotprint.productnameColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tablevw_kotprint.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.rateColumn)
        End Function

        Public Sub SetrateNull()
            Me(Me.tablevw_kotprint.rateColumn) = Convert.DBNull
        End Sub

        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.discountColumn)
        End Function

        Public Sub SetdiscountNull()
            Me(Me.tablevw_kotprint.discountColumn) = Convert.DBNull
        End Sub

        Public Function IstaxrateNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.taxrateColumn)
        End Function

        Public Sub SettaxrateNull()
            Me(Me.tablevw_kotprint.taxrateColumn) = Convert.DBNull
        End Sub

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablevw_kotprint.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tablevw_kotprint.AmountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_kotprintRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_kotprintRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_kotprintRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_kotprintRow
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
    Public Class VW_LOCTBLSDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncompanyCode As DataColumn

        Private columnloccode As DataColumn

        Private columnFlag As DataColumn

        Private columntblname As DataColumn

        Private columntblid As DataColumn

        Private columnExpr1 As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VW_LOCTBLS"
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

        Public ReadOnly Property tblnameColumn() As DataColumn
            Get
                Return Me.columntblname
            End Get
        End Property

        Public ReadOnly Property tblidColumn() As DataColumn
            Get
                Return Me.columntblid
            End Get
        End Property

        Public ReadOnly Property Expr1Column() As DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_LOCTBLSRow
            Get
                Return CType(Me.Rows(index),VW_LOCTBLSRow)
            End Get
        End Property

        Public Event VW_LOCTBLSRowChanging As VW_LOCTBLSRowChangeEventHandler

        Public Event VW_LOCTBLSRowChanged As VW_LOCTBLSRowChangeEventHandler

        Public Event VW_LOCTBLSRowDeleting As VW_LOCTBLSRowChangeEventHandler

        Public Event VW_LOCTBLSRowDeleted As VW_LOCTBLSRowChangeEventHandler

        Public Overloads Sub AddVW_LOCTBLSRow(ByVal row As VW_LOCTBLSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVW_LOCTBLSRow(ByVal companyCode As String, ByVal loccode As Decimal, ByVal Flag As Decimal, ByVal tblname As String, ByVal tblid As Decimal, ByVal Expr1 As String) As VW_LOCTBLSRow
            Dim rowVW_LOCTBLSRow As VW_LOCTBLSRow = CType(Me.NewRow,VW_LOCTBLSRow)
            Dim columnValuesArray() As Object = New Object() {companyCode, loccode, Flag, tblname, tblid, Expr1}
            rowVW_LOCTBLSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_LOCTBLSRow)
            Return rowVW_LOCTBLSRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As VW_LOCTBLSDataTable = CType(MyBase.Clone,VW_LOCTBLSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New VW_LOCTBLSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncompanyCode = MyBase.Columns("companyCode")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columntblname = MyBase.Columns("tblname")
            Me.columntblid = MyBase.Columns("tblid")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub

        Private Sub InitClass()
            Me.columncompanyCode = New DataColumn("companyCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyCode)
            Me.columnloccode = New DataColumn("loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columntblid = New DataColumn("tblid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblid)
            Me.columnExpr1 = New DataColumn("Expr1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columncompanyCode.AllowDBNull = false
            Me.columntblid.AllowDBNull = false
        End Sub

        Public Function NewVW_LOCTBLSRow() As VW_LOCTBLSRow
            Return CType(Me.NewRow,VW_LOCTBLSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VW_LOCTBLSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(VW_LOCTBLSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VW_LOCTBLSRowChanged(Me, New VW_LOCTBLSRowChangeEvent(CType(e.Row,VW_LOCTBLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VW_LOCTBLSRowChanging(Me, New VW_LOCTBLSRowChangeEvent(CType(e.Row,VW_LOCTBLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VW_LOCTBLSRowDeleted(Me, New VW_LOCTBLSRowChangeEvent(CType(e.Row,VW_LOCTBLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VW_LOCTBLSRowDeleting(Me, New VW_LOCTBLSRowChangeEvent(CType(e.Row,VW_LOCTBLSRow), e.Action))
        End Sub

        Public Sub RemoveVW_LOCTBLSRow(ByVal row As VW_LOCTBLSRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "VW_LOCTBLSDataTable")
        End Function
    End Class

    Partial Public Class VW_LOCTBLSRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableVW_LOCTBLS = CType(Me.Table,VW_LOCTBLSDataTable)
        End Sub

        Public Property loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_LOCTBLS.loccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'VW_LOCTBLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_LOCTBLS.loccodeColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VW_LOCTBLSRowChangeEvent
        Inherits EventArgs

        Private eventRow As VW_LOCTBLSRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As VW_LOCTBLSRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VW_LOCTBLSRow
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
    Public Class vw_ordersDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnOrderdt As DataColumn

        Private columnOrderNo As DataColumn

        Private columnAddressline1 As DataColumn

        Private columnAddressline2 As DataColumn

        Private columnAddressline3 As DataColumn

        Private columnBilled As DataColumn

        Private columnCOMPANYCODE As DataColumn

        Private columnLOCCODE As DataColumn

        Private columnFlag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_orders"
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

        Public ReadOnly Property OrderdtColumn() As DataColumn
            Get
                Return Me.columnOrderdt
            End Get
        End Property

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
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

        Public ReadOnly Property BilledColumn() As DataColumn
            Get
                Return Me.columnBilled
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_ordersRow
            Get
                Return CType(Me.Rows(index),vw_ordersRow)
            End Get
        End Property

        Public Event vw_ordersRowChanging As vw_ordersRowChangeEventHandler

        Public Event vw_ordersRowChanged As vw_ordersRowChangeEventHandler

        Public Event vw_ordersRowDeleting As vw_ordersRowChangeEventHandler

        Public Event vw_ordersRowDeleted As vw_ordersRowChangeEventHandler

        Public Overloads Sub Addvw_ordersRow(ByVal row As vw_ordersRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_ordersRow(ByVal CUSTOMERID As Decimal, ByVal CustomerName As String, ByVal Orderdt As Date, ByVal OrderNo As Decimal, ByVal Addressline1 As String, ByVal Addressline2 As String, ByVal Addressline3 As String, ByVal Billed As Decimal, ByVal COMPANYCODE As String, ByVal LOCCODE As String, ByVal Flag As Decimal) As vw_ordersRow
            Dim rowvw_ordersRow As vw_ordersRow = CType(Me.NewRow,vw_ordersRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMERID, CustomerName, Orderdt, OrderNo, Addressline1, Addressline2, Addressline3, Billed, COMPANYCODE, LOCCODE, Flag}
            rowvw_ordersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_ordersRow)
            Return rowvw_ordersRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_ordersDataTable = CType(MyBase.Clone,vw_ordersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_ordersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnOrderdt = MyBase.Columns("Orderdt")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnAddressline1 = MyBase.Columns("Addressline1")
            Me.columnAddressline2 = MyBase.Columns("Addressline2")
            Me.columnAddressline3 = MyBase.Columns("Addressline3")
            Me.columnBilled = MyBase.Columns("Billed")
            Me.columnCOMPANYCODE = MyBase.Columns("COMPANYCODE")
            Me.columnLOCCODE = MyBase.Columns("LOCCODE")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnOrderdt = New DataColumn("Orderdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdt)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnAddressline1 = New DataColumn("Addressline1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline1)
            Me.columnAddressline2 = New DataColumn("Addressline2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline2)
            Me.columnAddressline3 = New DataColumn("Addressline3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline3)
            Me.columnBilled = New DataColumn("Billed", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilled)
            Me.columnCOMPANYCODE = New DataColumn("COMPANYCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANYCODE)
            Me.columnLOCCODE = New DataColumn("LOCCODE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCODE)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnCUSTOMERID.AllowDBNull = false
            Me.columnOrderNo.AllowDBNull = false
        End Sub

        Public Function Newvw_ordersRow() As vw_ordersRow
            Return CType(Me.NewRow,vw_ordersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_ordersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_ordersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_ordersRowChanged(Me, New vw_ordersRowChangeEvent(CType(e.Row,vw_ordersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_ordersRowChanging(Me, New vw_ordersRowChangeEvent(CType(e.Row,vw_ordersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_ordersRowDeleted(Me, New vw_ordersRowChangeEvent(CType(e.Row,vw_ordersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_ordersRowDeleting(Me, New vw_ordersRowChangeEvent(CType(e.Row,vw_ordersRow), e.Action))
        End Sub

        Public Sub Removevw_ordersRow(ByVal row As vw_ordersRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_ordersDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_ordersRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_ordersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_ordersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_ordersRow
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
    Public Class vw_productDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnProductCode As DataColumn

        Private columnProductName As DataColumn

        Private columnRate As DataColumn

        Private columnTaxRate As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_product"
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

        Public ReadOnly Property ProductCodeColumn() As DataColumn
            Get
                Return Me.columnProductCode
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property

        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property

        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_productRow
            Get
                Return CType(Me.Rows(index),vw_productRow)
            End Get
        End Property

        Public Event vw_productRowChanging As vw_productRowChangeEventHandler

        Public Event vw_productRowChanged As vw_productRowChangeEventHandler

        Public Event vw_productRowDeleting As vw_productRowChangeEventHandler

        Public Event vw_productRowDeleted As vw_productRowChangeEventHandler

        Public Overloads Sub Addvw_productRow(ByVal row As vw_productRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_productRow(ByVal ProductCode As Decimal, ByVal ProductName As String, ByVal Rate As Decimal, ByVal TaxRate As Decimal) As vw_productRow
            Dim rowvw_productRow As vw_productRow = CType(Me.NewRow,vw_productRow)
            Dim columnValuesArray() As Object = New Object() {ProductCode, ProductName, Rate, TaxRate}
            rowvw_productRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_productRow)
            Return rowvw_productRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_productDataTable = CType(MyBase.Clone,vw_productDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_productDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnProductCode = MyBase.Columns("ProductCode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
        End Sub

        Private Sub InitClass()
            Me.columnProductCode = New DataColumn("ProductCode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnTaxRate = New DataColumn("TaxRate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnProductCode.AllowDBNull = false
        End Sub

        Public Function Newvw_productRow() As vw_productRow
            Return CType(Me.NewRow,vw_productRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_productRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_productRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_productRowChanged(Me, New vw_productRowChangeEvent(CType(e.Row,vw_productRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_productRowChanging(Me, New vw_productRowChangeEvent(CType(e.Row,vw_productRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_productRowDeleted(Me, New vw_productRowChangeEvent(CType(e.Row,vw_productRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_productRowDeleting(Me, New vw_productRowChangeEvent(CType(e.Row,vw_productRow), e.Action))
        End Sub

        Public Sub Removevw_productRow(ByVal row As vw_productRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_productDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_productRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_productRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_productRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_productRow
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
    Public Class vw_productwiseSalesDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnProductcode As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Private columnamount As DataColumn

        Private columnBilldt As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_productwiseSales"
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

        Public ReadOnly Property amountColumn() As DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property

        Public ReadOnly Property BilldtColumn() As DataColumn
            Get
                Return Me.columnBilldt
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_productwiseSalesRow
            Get
                Return CType(Me.Rows(index),vw_productwiseSalesRow)
            End Get
        End Property

        Public Event vw_productwiseSalesRowChanging As vw_productwiseSalesRowChangeEventHandler

        Public Event vw_productwiseSalesRowChanged As vw_productwiseSalesRowChangeEventHandler

        Public Event vw_productwiseSalesRowDeleting As vw_productwiseSalesRowChangeEventHandler

        Public Event vw_productwiseSalesRowDeleted As vw_productwiseSalesRowChangeEventHandler

        Public Overloads Sub Addvw_productwiseSalesRow(ByVal row As vw_productwiseSalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_productwiseSalesRow(ByVal Productcode As Decimal, ByVal ProductName As String, ByVal Qty As Decimal, ByVal amount As Decimal, ByVal Billdt As Date) As vw_productwiseSalesRow
            Dim rowvw_productwiseSalesRow As vw_productwiseSalesRow = CType(Me.NewRow,vw_productwiseSalesRow)
            Dim columnValuesArray() As Object = New Object() {Productcode, ProductName, Qty, amount, Billdt}
            rowvw_productwiseSalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_productwiseSalesRow)
            Return rowvw_productwiseSalesRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_productwiseSalesDataTable = CType(MyBase.Clone,vw_productwiseSalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_productwiseSalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnProductcode = MyBase.Columns("Productcode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnBilldt = MyBase.Columns("Billdt")
        End Sub

        Private Sub InitClass()
            Me.columnProductcode = New DataColumn("Productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductcode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnBilldt = New DataColumn("Billdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt)
        End Sub

        Public Function Newvw_productwiseSalesRow() As vw_productwiseSalesRow
            Return CType(Me.NewRow,vw_productwiseSalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_productwiseSalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_productwiseSalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_productwiseSalesRowChanged(Me, New vw_productwiseSalesRowChangeEvent(CType(e.Row,vw_productwiseSalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_productwiseSalesRowChanging(Me, New vw_productwiseSalesRowChangeEvent(CType(e.Row,vw_productwiseSalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_productwiseSalesRowDeleted(Me, New vw_productwiseSalesRowChangeEvent(CType(e.Row,vw_productwiseSalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_productwiseSalesRowDeleting(Me, New vw_productwiseSalesRowChangeEvent(CType(e.Row,vw_productwiseSalesRow), e.Action))
        End Sub

        Public Sub Removevw_productwiseSalesRow(ByVal row As vw_productwiseSalesRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_productwiseSalesDataTable")
        End Function
    End Class

    Partial Public Class vw_productwiseSalesRow
        Public Function IsProductcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_productwiseSales.ProductcodeColumn)
        End Function

        Public Sub SetProductcodeNull()
            Me(Me.tablevw_productwiseSales.ProductcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_productwiseSales.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_productwiseSales.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_productwiseSales.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablevw_productwiseSales.QtyColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_productwiseSales.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_productwiseSales.amountColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tablevw_productwiseSales.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tablevw_productwiseSales.BilldtColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_productwiseSalesRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_productwiseSalesRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_productwiseSalesRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_productwiseSalesRow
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
