Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_billedhistDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncustomerID As DataColumn

        Private columnOrderNo As DataColumn

        Private columnBillNo As DataColumn

        Private columnBilldt As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Private columnamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_billedhist"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_billedhistRow
            Get
                Return CType(Me.Rows(index),vw_billedhistRow)
            End Get
        End Property

        Public Event vw_billedhistRowChanging As vw_billedhistRowChangeEventHandler

        Public Event vw_billedhistRowChanged As vw_billedhistRowChangeEventHandler

        Public Event vw_billedhistRowDeleting As vw_billedhistRowChangeEventHandler

        Public Event vw_billedhistRowDeleted As vw_billedhistRowChangeEventHandler

        Public Overloads Sub Addvw_billedhistRow(ByVal row As vw_billedhistRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_billedhistRow(ByVal customerID As Decimal, ByVal OrderNo As Decimal, ByVal BillNo As Decimal, ByVal Billdt As Date, ByVal ProductName As String, ByVal Qty As Decimal, ByVal amount As Decimal) As vw_billedhistRow
            Dim rowvw_billedhistRow As vw_billedhistRow = CType(Me.NewRow,vw_billedhistRow)
            Dim columnValuesArray() As Object = New Object() {customerID, OrderNo, BillNo, Billdt, ProductName, Qty, amount}
            rowvw_billedhistRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_billedhistRow)
            Return rowvw_billedhistRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_billedhistDataTable = CType(MyBase.Clone,vw_billedhistDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_billedhistDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnBilldt = MyBase.Columns("Billdt")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnamount = MyBase.Columns("amount")
        End Sub

        Private Sub InitClass()
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnBilldt = New DataColumn("Billdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnOrderNo.AllowDBNull = false
        End Sub

        Public Function Newvw_billedhistRow() As vw_billedhistRow
            Return CType(Me.NewRow,vw_billedhistRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_billedhistRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_billedhistRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_billedhistRowChanged(Me, New vw_billedhistRowChangeEvent(CType(e.Row,vw_billedhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_billedhistRowChanging(Me, New vw_billedhistRowChangeEvent(CType(e.Row,vw_billedhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_billedhistRowDeleted(Me, New vw_billedhistRowChangeEvent(CType(e.Row,vw_billedhistRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_billedhistRowDeleting(Me, New vw_billedhistRowChangeEvent(CType(e.Row,vw_billedhistRow), e.Action))
        End Sub

        Public Sub Removevw_billedhistRow(ByVal row As vw_billedhistRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_billedhistDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_billedhistRow
        Inherits DataRow

        Private tablevw_billedhist As vw_billedhistDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_billedhist = CType(Me.Table,vw_billedhistDataTable)
        End Sub

        Public Property customerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.customerIDColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'customerID' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.customerIDColumn) = value
            End Set
        End Property

        Public Property OrderNo() As Decimal
            Get
                Return CType(Me(Me.tablevw_billedhist.OrderNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_billedhist.OrderNoColumn) = value
            End Set
        End Property

        Public Property BillNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.BillNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BillNo' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.BillNoColumn) = value
            End Set
        End Property

        Public Property Billdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.BilldtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billdt' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.BilldtColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.ProductNameColumn) = value
            End Set
        End Property

        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.QtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Qty' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.QtyColumn) = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_billedhist.amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'amount' in table 'vw_billedhist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_billedhist.amountColumn) = value
            End Set
        End Property

        Public Function IscustomerIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.customerIDColumn)
        End Function

        Public Sub SetcustomerIDNull()
            Me(Me.tablevw_billedhist.customerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsBillNoNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.BillNoColumn)
        End Function

        Public Sub SetBillNoNull()
            Me(Me.tablevw_billedhist.BillNoColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tablevw_billedhist.BilldtColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_billedhist.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablevw_billedhist.QtyColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_billedhist.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_billedhist.amountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_billedhistRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_billedhistRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_billedhistRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_billedhistRow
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
    Public Class vw_BilledproductsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnBillNo As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columndiscount As DataColumn

        Private columntaxrate As DataColumn

        Private columnamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_Billedproducts"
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

        Public ReadOnly Property taxrateColumn() As DataColumn
            Get
                Return Me.columntaxrate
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_BilledproductsRow
            Get
                Return CType(Me.Rows(index),vw_BilledproductsRow)
            End Get
        End Property

        Public Event vw_BilledproductsRowChanging As vw_BilledproductsRowChangeEventHandler

        Public Event vw_BilledproductsRowChanged As vw_BilledproductsRowChangeEventHandler

        Public Event vw_BilledproductsRowDeleting As vw_BilledproductsRowChangeEventHandler

        Public Event vw_BilledproductsRowDeleted As vw_BilledproductsRowChangeEventHandler

        Public Overloads Sub Addvw_BilledproductsRow(ByVal row As vw_BilledproductsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_BilledproductsRow(ByVal BillNo As Decimal, ByVal ProductName As String, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal discount As Decimal, ByVal taxrate As Decimal, ByVal amount As Decimal) As vw_BilledproductsRow
            Dim rowvw_BilledproductsRow As vw_BilledproductsRow = CType(Me.NewRow,vw_BilledproductsRow)
            Dim columnValuesArray() As Object = New Object() {BillNo, ProductName, Qty, Rate, discount, taxrate, amount}
            rowvw_BilledproductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_BilledproductsRow)
            Return rowvw_BilledproductsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_BilledproductsDataTable = CType(MyBase.Clone,vw_BilledproductsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_BilledproductsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columnamount = MyBase.Columns("amount")
        End Sub

        Private Sub InitClass()
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columntaxrate = New DataColumn("taxrate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntaxrate)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnProductName.MaxLength = 50
        End Sub

        Public Function Newvw_BilledproductsRow() As vw_BilledproductsRow
            Return CType(Me.NewRow,vw_BilledproductsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_BilledproductsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_BilledproductsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_BilledproductsRowChanged(Me, New vw_BilledproductsRowChangeEvent(CType(e.Row,vw_BilledproductsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_BilledproductsRowChanging(Me, New vw_BilledproductsRowChangeEvent(CType(e.Row,vw_BilledproductsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_BilledproductsRowDeleted(Me, New vw_BilledproductsRowChangeEvent(CType(e.Row,vw_BilledproductsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_BilledproductsRowDeleting(Me, New vw_BilledproductsRowChangeEvent(CType(e.Row,vw_BilledproductsRow), e.Action))
        End Sub

        Public Sub Removevw_BilledproductsRow(ByVal row As vw_BilledproductsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_BilledproductsDataTable")
        End Function
    End Class

    Partial Public Class vw_BilledproductsRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_Billedproducts = CType(Me.Table,vw_BilledproductsDataTable)
        End Sub

        Public Property BillNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_Billedproducts.BillNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BillNo' in table 'vw_Billedproducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_Billedproducts.BillNoColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_Billedproducts.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_Billedproducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_Billedproducts.ProductNameColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_BilledproductsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_BilledproductsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_BilledproductsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_BilledproductsRow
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
