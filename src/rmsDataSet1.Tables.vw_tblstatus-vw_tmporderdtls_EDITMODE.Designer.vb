Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vw_tblstatusDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columntblid As DataColumn

        Private columnkotno As DataColumn

        Private columnflowcode As DataColumn

        Private columnflag As DataColumn

        Private columnproductcode As DataColumn

        Private columnProductname As DataColumn

        Private columnqty As DataColumn

        Private columnamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_tblstatus"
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

        Public ReadOnly Property tblidColumn() As DataColumn
            Get
                Return Me.columntblid
            End Get
        End Property

        Public ReadOnly Property kotnoColumn() As DataColumn
            Get
                Return Me.columnkotno
            End Get
        End Property

        Public ReadOnly Property flowcodeColumn() As DataColumn
            Get
                Return Me.columnflowcode
            End Get
        End Property

        Public ReadOnly Property flagColumn() As DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property

        Public ReadOnly Property productcodeColumn() As DataColumn
            Get
                Return Me.columnproductcode
            End Get
        End Property

        Public ReadOnly Property ProductnameColumn() As DataColumn
            Get
                Return Me.columnProductname
            End Get
        End Property

        Public ReadOnly Property qtyColumn() As DataColumn
            Get
                Return Me.columnqty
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_tblstatusRow
            Get
                Return CType(Me.Rows(index),vw_tblstatusRow)
            End Get
        End Property

        Public Event vw_tblstatusRowChanging As vw_tblstatusRowChangeEventHandler

        Public Event vw_tblstatusRowChanged As vw_tblstatusRowChangeEventHandler

        Public Event vw_tblstatusRowDeleting As vw_tblstatusRowChangeEventHandler

        Public Event vw_tblstatusRowDeleted As vw_tblstatusRowChangeEventHandler

        Public Overloads Sub Addvw_tblstatusRow(ByVal row As vw_tblstatusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_tblstatusRow(ByVal tblid As Decimal, ByVal kotno As String, ByVal flowcode As Decimal, ByVal flag As Decimal, ByVal productcode As Decimal, ByVal Productname As String, ByVal qty As Decimal, ByVal amount As Decimal) As vw_tblstatusRow
            Dim rowvw_tblstatusRow As vw_tblstatusRow = CType(Me.NewRow,vw_tblstatusRow)
            Dim columnValuesArray() As Object = New Object() {tblid, kotno, flowcode, flag, productcode, Productname, qty, amount}
            rowvw_tblstatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_tblstatusRow)
            Return rowvw_tblstatusRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_tblstatusDataTable = CType(MyBase.Clone,vw_tblstatusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_tblstatusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columntblid = MyBase.Columns("tblid")
            Me.columnkotno = MyBase.Columns("kotno")
            Me.columnflowcode = MyBase.Columns("flowcode")
            Me.columnflag = MyBase.Columns("flag")
            Me.columnproductcode = MyBase.Columns("productcode")
            Me.columnProductname = MyBase.Columns("Productname")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnamount = MyBase.Columns("amount")
        End Sub

        Private Sub InitClass()
            Me.columntblid = New DataColumn("tblid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblid)
            Me.columnkotno = New DataColumn("kotno", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotno)
            Me.columnflowcode = New DataColumn("flowcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflowcode)
            Me.columnflag = New DataColumn("flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflag)
            Me.columnproductcode = New DataColumn("productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnproductcode)
            Me.columnProductname = New DataColumn("Productname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductname)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnamount = New DataColumn("amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnkotno.AllowDBNull = false
        End Sub

        Public Function Newvw_tblstatusRow() As vw_tblstatusRow
            Return CType(Me.NewRow,vw_tblstatusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_tblstatusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_tblstatusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_tblstatusRowChanged(Me, New vw_tblstatusRowChangeEvent(CType(e.Row,vw_tblstatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_tblstatusRowChanging(Me, New vw_tblstatusRowChangeEvent(CType(e.Row,vw_tblstatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_tblstatusRowDeleted(Me, New vw_tblstatusRowChangeEvent(CType(e.Row,vw_tblstatusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_tblstatusRowDeleting(Me, New vw_tblstatusRowChangeEvent(CType(e.Row,vw_tblstatusRow), e.Action))
        End Sub

        Public Sub Removevw_tblstatusRow(ByVal row As vw_tblstatusRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_tblstatusDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_tblstatusRow
        Inherits DataRow

        Private tablevw_tblstatus As vw_tblstatusDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_tblstatus = CType(Me.Table,vw_tblstatusDataTable)
        End Sub

        Public Property tblid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.tblidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblid' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.tblidColumn) = value
            End Set
        End Property

        Public Property kotno() As String
            Get
                Return CType(Me(Me.tablevw_tblstatus.kotnoColumn),String)
            End Get
            Set
                Me(Me.tablevw_tblstatus.kotnoColumn) = value
            End Set
        End Property

        Public Property flowcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.flowcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flowcode' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.flowcodeColumn) = value
            End Set
        End Property

        Public Property flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.flagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flag' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.flagColumn) = value
            End Set
        End Property

        Public Property productcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.productcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'productcode' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.productcodeColumn) = value
            End Set
        End Property

        Public Property Productname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.ProductnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Productname' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.ProductnameColumn) = value
            End Set
        End Property

        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.qtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qty' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.qtyColumn) = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tblstatus.amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'amount' in table 'vw_tblstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tblstatus.amountColumn) = value
            End Set
        End Property

        Public Function IstblidNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.tblidColumn)
        End Function

        Public Sub SettblidNull()
            Me(Me.tablevw_tblstatus.tblidColumn) = Convert.DBNull
        End Sub

        Public Function IsflowcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.flowcodeColumn)
        End Function

        Public Sub SetflowcodeNull()
            Me(Me.tablevw_tblstatus.flowcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.flagColumn)
        End Function

        Public Sub SetflagNull()
            Me(Me.tablevw_tblstatus.flagColumn) = Convert.DBNull
        End Sub

        Public Function IsproductcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.productcodeColumn)
        End Function

        Public Sub SetproductcodeNull()
            Me(Me.tablevw_tblstatus.productcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsProductnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.ProductnameColumn)
        End Function

        Public Sub SetProductnameNull()
            Me(Me.tablevw_tblstatus.ProductnameColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tablevw_tblstatus.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblstatus.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tablevw_tblstatus.amountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_tblstatusRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_tblstatusRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_tblstatusRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_tblstatusRow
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
    Public Class vw_tmporderdtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnORDERNO As DataColumn

        Private columnPRODUCTCODE As DataColumn

        Private columnProductName As DataColumn

        Private columnQTY As DataColumn

        Private columnRATE As DataColumn

        Private columnDISCOUNT As DataColumn

        Private columnAMOUNT As DataColumn

        Private columnTAXCODE As DataColumn

        Private columnTAXRATE As DataColumn

        Private columnSNO As DataColumn

        Private columnFlag As DataColumn

        Private columnTaxamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_tmporderdtls"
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

        Public ReadOnly Property ORDERNOColumn() As DataColumn
            Get
                Return Me.columnORDERNO
            End Get
        End Property

        Public ReadOnly Property PRODUCTCODEColumn() As DataColumn
            Get
                Return Me.columnPRODUCTCODE
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property

        Public ReadOnly Property QTYColumn() As DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property

        Public ReadOnly Property RATEColumn() As DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property

        Public ReadOnly Property DISCOUNTColumn() As DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property

        Public ReadOnly Property AMOUNTColumn() As DataColumn
            Get
                Return Me.columnAMOUNT
            End Get
        End Property

        Public ReadOnly Property TAXCODEColumn() As DataColumn
            Get
                Return Me.columnTAXCODE
            End Get
        End Property

        Public ReadOnly Property TAXRATEColumn() As DataColumn
            Get
                Return Me.columnTAXRATE
            End Get
        End Property

        Public ReadOnly Property SNOColumn() As DataColumn
            Get
                Return Me.columnSNO
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property TaxamountColumn() As DataColumn
            Get
                Return Me.columnTaxamount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_tmporderdtlsRow
            Get
                Return CType(Me.Rows(index),vw_tmporderdtlsRow)
            End Get
        End Property

        Public Event vw_tmporderdtlsRowChanging As vw_tmporderdtlsRowChangeEventHandler

        Public Event vw_tmporderdtlsRowChanged As vw_tmporderdtlsRowChangeEventHandler

        Public Event vw_tmporderdtlsRowDeleting As vw_tmporderdtlsRowChangeEventHandler

        Public Event vw_tmporderdtlsRowDeleted As vw_tmporderdtlsRowChangeEventHandler

        Public Overloads Sub Addvw_tmporderdtlsRow(ByVal row As vw_tmporderdtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_tmporderdtlsRow(ByVal ORDERNO As Decimal, ByVal PRODUCTCODE As Decimal, ByVal ProductName As String, ByVal QTY As Decimal, ByVal RATE As Decimal, ByVal DISCOUNT As Decimal, ByVal AMOUNT As Decimal, ByVal TAXCODE As Decimal, ByVal TAXRATE As Decimal, ByVal SNO As Decimal, ByVal Flag As Decimal, ByVal Taxamount As Decimal) As vw_tmporderdtlsRow
            Dim rowvw_tmporderdtlsRow As vw_tmporderdtlsRow = CType(Me.NewRow,vw_tmporderdtlsRow)
            Dim columnValuesArray() As Object = New Object() {ORDERNO, PRODUCTCODE, ProductName, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, SNO, Flag, Taxamount}
            rowvw_tmporderdtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_tmporderdtlsRow)
            Return rowvw_tmporderdtlsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_tmporderdtlsDataTable = CType(MyBase.Clone,vw_tmporderdtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_tmporderdtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnORDERNO = MyBase.Columns("ORDERNO")
            Me.columnPRODUCTCODE = MyBase.Columns("PRODUCTCODE")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
            Me.columnTAXCODE = MyBase.Columns("TAXCODE")
            Me.columnTAXRATE = MyBase.Columns("TAXRATE")
            Me.columnSNO = MyBase.Columns("SNO")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnTaxamount = MyBase.Columns("Taxamount")
        End Sub

        Private Sub InitClass()
            Me.columnORDERNO = New DataColumn("ORDERNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERNO)
            Me.columnPRODUCTCODE = New DataColumn("PRODUCTCODE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTCODE)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQTY = New DataColumn("QTY", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnRATE = New DataColumn("RATE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnDISCOUNT = New DataColumn("DISCOUNT", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnAMOUNT = New DataColumn("AMOUNT", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
            Me.columnTAXCODE = New DataColumn("TAXCODE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXCODE)
            Me.columnTAXRATE = New DataColumn("TAXRATE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXRATE)
            Me.columnSNO = New DataColumn("SNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSNO)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnTaxamount = New DataColumn("Taxamount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxamount)
            Me.columnSNO.AllowDBNull = false
        End Sub

        Public Function Newvw_tmporderdtlsRow() As vw_tmporderdtlsRow
            Return CType(Me.NewRow,vw_tmporderdtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_tmporderdtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_tmporderdtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_tmporderdtlsRowChanged(Me, New vw_tmporderdtlsRowChangeEvent(CType(e.Row,vw_tmporderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_tmporderdtlsRowChanging(Me, New vw_tmporderdtlsRowChangeEvent(CType(e.Row,vw_tmporderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_tmporderdtlsRowDeleted(Me, New vw_tmporderdtlsRowChangeEvent(CType(e.Row,vw_tmporderdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_tmporderdtlsRowDeleting(Me, New vw_tmporderdtlsRowChangeEvent(CType(e.Row,vw_tmporderdtlsRow), e.Action))
        End Sub

        Public Sub Removevw_tmporderdtlsRow(ByVal row As vw_tmporderdtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_tmporderdtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_tmporderdtlsRow
        Inherits DataRow

        Private tablevw_tmporderdtls As vw_tmporderdtlsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_tmporderdtls = CType(Me.Table,vw_tmporderdtlsDataTable)
        End Sub

        Public Property ORDERNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.ORDERNOColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ORDERNO' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.ORDERNOColumn) = value
            End Set
        End Property

        Public Property PRODUCTCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.PRODUCTCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PRODUCTCODE' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.PRODUCTCODEColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.ProductNameColumn) = value
            End Set
        End Property

        Public Property QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.QTYColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'QTY' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.QTYColumn) = value
            End Set
        End Property

        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.RATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RATE' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.RATEColumn) = value
            End Set
        End Property

        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.DISCOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DISCOUNT' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.DISCOUNTColumn) = value
            End Set
        End Property

        Public Property AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.AMOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AMOUNT' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.AMOUNTColumn) = value
            End Set
        End Property

        Public Property TAXCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.TAXCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXCODE' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.TAXCODEColumn) = value
            End Set
        End Property

        Public Property TAXRATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.TAXRATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXRATE' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.TAXRATEColumn) = value
            End Set
        End Property

        Public Property SNO() As Decimal
            Get
                Return CType(Me(Me.tablevw_tmporderdtls.SNOColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.SNOColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.FlagColumn) = value
            End Set
        End Property

        Public Property Taxamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls.TaxamountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Taxamount' in table 'vw_tmporderdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls.TaxamountColumn) = value
            End Set
        End Property

        Public Function IsORDERNONull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.ORDERNOColumn)
        End Function

        Public Sub SetORDERNONull()
            Me(Me.tablevw_tmporderdtls.ORDERNOColumn) = Convert.DBNull
        End Sub

        Public Function IsPRODUCTCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.PRODUCTCODEColumn)
        End Function

        Public Sub SetPRODUCTCODENull()
            Me(Me.tablevw_tmporderdtls.PRODUCTCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_tmporderdtls.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.QTYColumn)
        End Function

        Public Sub SetQTYNull()
            Me(Me.tablevw_tmporderdtls.QTYColumn) = Convert.DBNull
        End Sub

        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.RATEColumn)
        End Function

        Public Sub SetRATENull()
            Me(Me.tablevw_tmporderdtls.RATEColumn) = Convert.DBNull
        End Sub

        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.DISCOUNTColumn)
        End Function

        Public Sub SetDISCOUNTNull()
            Me(Me.tablevw_tmporderdtls.DISCOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.AMOUNTColumn)
        End Function

        Public Sub SetAMOUNTNull()
            Me(Me.tablevw_tmporderdtls.AMOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.TAXCODEColumn)
        End Function

        Public Sub SetTAXCODENull()
            Me(Me.tablevw_tmporderdtls.TAXCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXRATENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.TAXRATEColumn)
        End Function

        Public Sub SetTAXRATENull()
            Me(Me.tablevw_tmporderdtls.TAXRATEColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tablevw_tmporderdtls.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls.TaxamountColumn)
        End Function

        Public Sub SetTaxamountNull()
            Me(Me.tablevw_tmporderdtls.TaxamountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_tmporderdtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_tmporderdtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_tmporderdtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_tmporderdtlsRow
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
    Public Class vw_tmporderdtls_EDITMODEDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnORDERNO As DataColumn

        Private columnPRODUCTCODE As DataColumn

        Private columnProductName As DataColumn

        Private columnQTY As DataColumn

        Private columnRATE As DataColumn

        Private columnDISCOUNT As DataColumn

        Private columnAMOUNT As DataColumn

        Private columnTAXCODE As DataColumn

        Private columnTAXRATE As DataColumn

        Private columnSNO As DataColumn

        Private columnFlag As DataColumn

        Private columnTaxamount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_tmporderdtls_EDITMODE"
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

        Public ReadOnly Property ORDERNOColumn() As DataColumn
            Get
                Return Me.columnORDERNO
            End Get
        End Property

        Public ReadOnly Property PRODUCTCODEColumn() As DataColumn
            Get
                Return Me.columnPRODUCTCODE
            End Get
        End Property

        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property

        Public ReadOnly Property QTYColumn() As DataColumn
            Get
                Return Me.columnQTY
            End Get
        End Property

        Public ReadOnly Property RATEColumn() As DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property

        Public ReadOnly Property DISCOUNTColumn() As DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property

        Public ReadOnly Property AMOUNTColumn() As DataColumn
            Get
                Return Me.columnAMOUNT
            End Get
        End Property

        Public ReadOnly Property TAXCODEColumn() As DataColumn
            Get
                Return Me.columnTAXCODE
            End Get
        End Property

        Public ReadOnly Property TAXRATEColumn() As DataColumn
            Get
                Return Me.columnTAXRATE
            End Get
        End Property

        Public ReadOnly Property SNOColumn() As DataColumn
            Get
                Return Me.columnSNO
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property TaxamountColumn() As DataColumn
            Get
                Return Me.columnTaxamount
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_tmporderdtls_EDITMODERow
            Get
                Return CType(Me.Rows(index),vw_tmporderdtls_EDITMODERow)
            End Get
        End Property

        Public Event vw_tmporderdtls_EDITMODERowChanging As vw_tmporderdtls_EDITMODERowChangeEventHandler

        Public Event vw_tmporderdtls_EDITMODERowChanged As vw_tmporderdtls_EDITMODERowChangeEventHandler

        Public Event vw_tmporderdtls_EDITMODERowDeleting As vw_tmporderdtls_EDITMODERowChangeEventHandler

        Public Event vw_tmporderdtls_EDITMODERowDeleted As vw_tmporderdtls_EDITMODERowChangeEventHandler

        Public Overloads Sub Addvw_tmporderdtls_EDITMODERow(ByVal row As vw_tmporderdtls_EDITMODERow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_tmporderdtls_EDITMODERow(ByVal ORDERNO As Decimal, ByVal PRODUCTCODE As Decimal, ByVal ProductName As String, ByVal QTY As Decimal, ByVal RATE As Decimal, ByVal DISCOUNT As Decimal, ByVal AMOUNT As Decimal, ByVal TAXCODE As Decimal, ByVal TAXRATE As Decimal, ByVal SNO As Decimal, ByVal Flag As Decimal, ByVal Taxamount As Decimal) As vw_tmporderdtls_EDITMODERow
            Dim rowvw_tmporderdtls_EDITMODERow As vw_tmporderdtls_EDITMODERow = CType(Me.NewRow,vw_tmporderdtls_EDITMODERow)
            Dim columnValuesArray() As Object = New Object() {ORDERNO, PRODUCTCODE, ProductName, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, SNO, Flag, Taxamount}
            rowvw_tmporderdtls_EDITMODERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_tmporderdtls_EDITMODERow)
            Return rowvw_tmporderdtls_EDITMODERow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_tmporderdtls_EDITMODEDataTable = CType(MyBase.Clone,vw_tmporderdtls_EDITMODEDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_tmporderdtls_EDITMODEDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnORDERNO = MyBase.Columns("ORDERNO")
            Me.columnPRODUCTCODE = MyBase.Columns("PRODUCTCODE")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQTY = MyBase.Columns("QTY")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
            Me.columnTAXCODE = MyBase.Columns("TAXCODE")
            Me.columnTAXRATE = MyBase.Columns("TAXRATE")
            Me.columnSNO = MyBase.Columns("SNO")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnTaxamount = MyBase.Columns("Taxamount")
        End Sub

        Private Sub InitClass()
            Me.columnORDERNO = New DataColumn("ORDERNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERNO)
            Me.columnPRODUCTCODE = New DataColumn("PRODUCTCODE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODUCTCODE)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQTY = New DataColumn("QTY", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY)
            Me.columnRATE = New DataColumn("RATE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnDISCOUNT = New DataColumn("DISCOUNT", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            Me.columnAMOUNT = New DataColumn("AMOUNT", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
            Me.columnTAXCODE = New DataColumn("TAXCODE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXCODE)
            Me.columnTAXRATE = New DataColumn("TAXRATE", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXRATE)
            Me.columnSNO = New DataColumn("SNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSNO)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnTaxamount = New DataColumn("Taxamount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxamount)
            Me.columnSNO.AllowDBNull = false
        End Sub

        Public Function Newvw_tmporderdtls_EDITMODERow() As vw_tmporderdtls_EDITMODERow
            Return CType(Me.NewRow,vw_tmporderdtls_EDITMODERow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_tmporderdtls_EDITMODERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_tmporderdtls_EDITMODERow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_tmporderdtls_EDITMODERowChanged(Me, New vw_tmporderdtls_EDITMODERowChangeEvent(CType(e.Row,vw_tmporderdtls_EDITMODERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_tmporderdtls_EDITMODERowChanging(Me, New vw_tmporderdtls_EDITMODERowChangeEvent(CType(e.Row,vw_tmporderdtls_EDITMODERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_tmporderdtls_EDITMODERowDeleted(Me, New vw_tmporderdtls_EDITMODERowChangeEvent(CType(e.Row,vw_tmporderdtls_EDITMODERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_tmporderdtls_EDITMODERowDeleting(Me, New vw_tmporderdtls_EDITMODERowChangeEvent(CType(e.Row,vw_tmporderdtls_EDITMODERow), e.Action))
        End Sub

        Public Sub Removevw_tmporderdtls_EDITMODERow(ByVal row As vw_tmporderdtls_EDITMODERow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_tmporderdtls_EDITMODEDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_tmporderdtls_EDITMODERow
        Inherits DataRow

        Private tablevw_tmporderdtls_EDITMODE As vw_tmporderdtls_EDITMODEDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_tmporderdtls_EDITMODE = CType(Me.Table,vw_tmporderdtls_EDITMODEDataTable)
        End Sub

        Public Property ORDERNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.ORDERNOColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ORDERNO' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.ORDERNOColumn) = value
            End Set
        End Property

        Public Property PRODUCTCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.PRODUCTCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PRODUCTCODE' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.PRODUCTCODEColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.ProductNameColumn) = value
            End Set
        End Property

        Public Property QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.QTYColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'QTY' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.QTYColumn) = value
            End Set
        End Property

        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.RATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RATE' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.RATEColumn) = value
            End Set
        End Property

        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.DISCOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DISCOUNT' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.DISCOUNTColumn) = value
            End Set
        End Property

        Public Property AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.AMOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AMOUNT' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.AMOUNTColumn) = value
            End Set
        End Property

        Public Property TAXCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.TAXCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXCODE' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.TAXCODEColumn) = value
            End Set
        End Property

        Public Property TAXRATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.TAXRATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXRATE' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.TAXRATEColumn) = value
            End Set
        End Property

        Public Property SNO() As Decimal
            Get
                Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.SNOColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.SNOColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.FlagColumn) = value
            End Set
        End Property

        Public Property Taxamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_tmporderdtls_EDITMODE.TaxamountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Taxamount' in table 'vw_tmporderdtls_EDITMODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_tmporderdtls_EDITMODE.TaxamountColumn) = value
            End Set
        End Property

        Public Function IsORDERNONull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.ORDERNOColumn)
        End Function

        Public Sub SetORDERNONull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.ORDERNOColumn) = Convert.DBNull
        End Sub

        Public Function IsPRODUCTCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.PRODUCTCODEColumn)
        End Function

        Public Sub SetPRODUCTCODENull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.PRODUCTCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.QTYColumn)
        End Function

        Public Sub SetQTYNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.QTYColumn) = Convert.DBNull
        End Sub

        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.RATEColumn)
        End Function

        Public Sub SetRATENull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.RATEColumn) = Convert.DBNull
        End Sub

        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.DISCOUNTColumn)
        End Function

        Public Sub SetDISCOUNTNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.DISCOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.AMOUNTColumn)
        End Function

        Public Sub SetAMOUNTNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.AMOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.TAXCODEColumn)
        End Function

        Public Sub SetTAXCODENull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.TAXCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXRATENull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.TAXRATEColumn)
        End Function

        Public Sub SetTAXRATENull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.TAXRATEColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxamountNull() As Boolean
            Return Me.IsNull(Me.tablevw_tmporderdtls_EDITMODE.TaxamountColumn)
        End Function

        Public Sub SetTaxamountNull()
            Me(Me.tablevw_tmporderdtls_EDITMODE.TaxamountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_tmporderdtls_EDITMODERowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_tmporderdtls_EDITMODERow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_tmporderdtls_EDITMODERow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_tmporderdtls_EDITMODERow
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
