Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblkotdtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnkotno As DataColumn

        Private columnproductcode As DataColumn

        Private columnqty As DataColumn

        Private columnrate As DataColumn

        Private columndiscount As DataColumn

        Private columnamount As DataColumn

        Private columntaxcode As DataColumn

        Private columnflag As DataColumn

        Private columntaxrate As DataColumn

        Private columntaxamount As DataColumn

        Private columnsno As DataColumn

        Private columnmarkedforDEL As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblkotdtls"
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

        Public ReadOnly Property kotnoColumn() As DataColumn
            Get
                Return Me.columnkotno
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblkotdtlsRow
            Get
                Return CType(Me.Rows(index),tblkotdtlsRow)
            End Get
        End Property

        Public Event tblkotdtlsRowChanging As tblkotdtlsRowChangeEventHandler

        Public Event tblkotdtlsRowChanged As tblkotdtlsRowChangeEventHandler

        Public Event tblkotdtlsRowDeleting As tblkotdtlsRowChangeEventHandler

        Public Event tblkotdtlsRowDeleted As tblkotdtlsRowChangeEventHandler

        Public Overloads Sub AddtblkotdtlsRow(ByVal row As tblkotdtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblkotdtlsRow(ByVal kotno As String, ByVal productcode As Decimal, ByVal qty As Decimal, ByVal rate As Decimal, ByVal discount As Decimal, ByVal amount As Decimal, ByVal taxcode As Decimal, ByVal flag As Decimal, ByVal taxrate As Decimal, ByVal taxamount As Decimal, ByVal markedforDEL As Decimal) As tblkotdtlsRow
            Dim rowtblkotdtlsRow As tblkotdtlsRow = CType(Me.NewRow,tblkotdtlsRow)
            Dim columnValuesArray() As Object = New Object() {kotno, productcode, qty, rate, discount, amount, taxcode, flag, taxrate, taxamount, Nothing, markedforDEL}
            rowtblkotdtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblkotdtlsRow)
            Return rowtblkotdtlsRow
        End Function

        Public Function FindBysno(ByVal sno As Decimal) As tblkotdtlsRow
            Return CType(Me.Rows.Find(New Object() {sno}),tblkotdtlsRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblkotdtlsDataTable = CType(MyBase.Clone,tblkotdtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblkotdtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnkotno = MyBase.Columns("kotno")
            Me.columnproductcode = MyBase.Columns("productcode")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnrate = MyBase.Columns("rate")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntaxcode = MyBase.Columns("taxcode")
            Me.columnflag = MyBase.Columns("flag")
            Me.columntaxrate = MyBase.Columns("taxrate")
            Me.columntaxamount = MyBase.Columns("taxamount")
            Me.columnsno = MyBase.Columns("sno")
            Me.columnmarkedforDEL = MyBase.Columns("markedforDEL")
        End Sub

        Private Sub InitClass()
            Me.columnkotno = New DataColumn("kotno", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotno)
            Me.columnproductcode = New DataColumn("productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnproductcode)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnrate = New DataColumn("rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columndiscount = New DataColumn("discount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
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
            Me.columnmarkedforDEL = New DataColumn("markedforDEL", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnmarkedforDEL)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnsno}, true))
            Me.columnkotno.MaxLength = 50
            Me.columnsno.AutoIncrement = true
            Me.columnsno.AutoIncrementSeed = -1
            Me.columnsno.AutoIncrementStep = -1
            Me.columnsno.AllowDBNull = false
            Me.columnsno.ReadOnly = true
            Me.columnsno.Unique = true
        End Sub

        Public Function NewtblkotdtlsRow() As tblkotdtlsRow
            Return CType(Me.NewRow,tblkotdtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblkotdtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblkotdtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblkotdtlsRowChanged(Me, New tblkotdtlsRowChangeEvent(CType(e.Row,tblkotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblkotdtlsRowChanging(Me, New tblkotdtlsRowChangeEvent(CType(e.Row,tblkotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblkotdtlsRowDeleted(Me, New tblkotdtlsRowChangeEvent(CType(e.Row,tblkotdtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblkotdtlsRowDeleting(Me, New tblkotdtlsRowChangeEvent(CType(e.Row,tblkotdtlsRow), e.Action))
        End Sub

        Public Sub RemovetblkotdtlsRow(ByVal row As tblkotdtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblkotdtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblkotdtlsRow
        Inherits DataRow

        Private tabletblkotdtls As tblkotdtlsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblkotdtls = CType(Me.Table,tblkotdtlsDataTable)
        End Sub

        Public Property kotno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.kotnoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'kotno' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.kotnoColumn) = value
            End Set
        End Property

        Public Property productcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.productcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'productcode' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.productcodeColumn) = value
            End Set
        End Property

        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.qtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qty' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.qtyColumn) = value
            End Set
        End Property

        Public Property rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.rateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'rate' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.rateColumn) = value
            End Set
        End Property

        Public Property discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.discountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'discount' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.discountColumn) = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.amountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'amount' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.amountColumn) = value
            End Set
        End Property

        Public Property taxcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.taxcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'taxcode' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.taxcodeColumn) = value
            End Set
        End Property

        Public Property flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.flagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flag' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.flagColumn) = value
            End Set
        End Property

        Public Property taxrate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.taxrateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'taxrate' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.taxrateColumn) = value
            End Set
        End Property

        Public Property taxamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.taxamountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'taxamount' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.taxamountColumn) = value
            End Set
        End Property

        Public Property sno() As Decimal
            Get
                Return CType(Me(Me.tabletblkotdtls.snoColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblkotdtls.snoColumn) = value
            End Set
        End Property

        Public Property markedforDEL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotdtls.markedforDELColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'markedforDEL' in table 'tblkotdtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotdtls.markedforDELColumn) = value
            End Set
        End Property

        Public Function IskotnoNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.kotnoColumn)
        End Function

        Public Sub SetkotnoNull()
            Me(Me.tabletblkotdtls.kotnoColumn) = Convert.DBNull
        End Sub

        Public Function IsproductcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.productcodeColumn)
        End Function

        Public Sub SetproductcodeNull()
            Me(Me.tabletblkotdtls.productcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tabletblkotdtls.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.rateColumn)
        End Function

        Public Sub SetrateNull()
            Me(Me.tabletblkotdtls.rateColumn) = Convert.DBNull
        End Sub

        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.discountColumn)
        End Function

        Public Sub SetdiscountNull()
            Me(Me.tabletblkotdtls.discountColumn) = Convert.DBNull
        End Sub

        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.amountColumn)
        End Function

        Public Sub SetamountNull()
            Me(Me.tabletblkotdtls.amountColumn) = Convert.DBNull
        End Sub

        Public Function IstaxcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.taxcodeColumn)
        End Function

        Public Sub SettaxcodeNull()
            Me(Me.tabletblkotdtls.taxcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.flagColumn)
        End Function

        Public Sub SetflagNull()
            Me(Me.tabletblkotdtls.flagColumn) = Convert.DBNull
        End Sub

        Public Function IstaxrateNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.taxrateColumn)
        End Function

        Public Sub SettaxrateNull()
            Me(Me.tabletblkotdtls.taxrateColumn) = Convert.DBNull
        End Sub

        Public Function IstaxamountNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.taxamountColumn)
        End Function

        Public Sub SettaxamountNull()
            Me(Me.tabletblkotdtls.taxamountColumn) = Convert.DBNull
        End Sub

        Public Function IsmarkedforDELNull() As Boolean
            Return Me.IsNull(Me.tabletblkotdtls.markedforDELColumn)
        End Function

        Public Sub SetmarkedforDELNull()
            Me(Me.tabletblkotdtls.markedforDELColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblkotdtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblkotdtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblkotdtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblkotdtlsRow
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
    Public Class tblkotflowDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnkotno As DataColumn

        Private columnflowcode As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblkotflow"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblkotflowRow
            Get
                Return CType(Me.Rows(index),tblkotflowRow)
            End Get
        End Property

        Public Event tblkotflowRowChanging As tblkotflowRowChangeEventHandler

        Public Event tblkotflowRowChanged As tblkotflowRowChangeEventHandler

        Public Event tblkotflowRowDeleting As tblkotflowRowChangeEventHandler

        Public Event tblkotflowRowDeleted As tblkotflowRowChangeEventHandler

        Public Overloads Sub AddtblkotflowRow(ByVal row As tblkotflowRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblkotflowRow(ByVal kotno As String, ByVal flowcode As Decimal) As tblkotflowRow
            Dim rowtblkotflowRow As tblkotflowRow = CType(Me.NewRow,tblkotflowRow)
            Dim columnValuesArray() As Object = New Object() {kotno, flowcode}
            rowtblkotflowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblkotflowRow)
            Return rowtblkotflowRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblkotflowDataTable = CType(MyBase.Clone,tblkotflowDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblkotflowDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnkotno = MyBase.Columns("kotno")
            Me.columnflowcode = MyBase.Columns("flowcode")
        End Sub

        Private Sub InitClass()
            Me.columnkotno = New DataColumn("kotno", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotno)
            Me.columnflowcode = New DataColumn("flowcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflowcode)
            Me.columnkotno.MaxLength = 50
        End Sub

        Public Function NewtblkotflowRow() As tblkotflowRow
            Return CType(Me.NewRow,tblkotflowRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblkotflowRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblkotflowRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblkotflowRowChanged(Me, New tblkotflowRowChangeEvent(CType(e.Row,tblkotflowRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblkotflowRowChanging(Me, New tblkotflowRowChangeEvent(CType(e.Row,tblkotflowRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblkotflowRowDeleted(Me, New tblkotflowRowChangeEvent(CType(e.Row,tblkotflowRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblkotflowRowDeleting(Me, New tblkotflowRowChangeEvent(CType(e.Row,tblkotflowRow), e.Action))
        End Sub

        Public Sub RemovetblkotflowRow(ByVal row As tblkotflowRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblkotflowDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblkotflowRow
        Inherits DataRow

        Private tabletblkotflow As tblkotflowDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblkotflow = CType(Me.Table,tblkotflowDataTable)
        End Sub

        Public Property kotno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblkotflow.kotnoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'kotno' in table 'tblkotflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotflow.kotnoColumn) = value
            End Set
        End Property

        Public Property flowcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotflow.flowcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flowcode' in table 'tblkotflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotflow.flowcodeColumn) = value
            End Set
        End Property

        Public Function IskotnoNull() As Boolean
            Return Me.IsNull(Me.tabletblkotflow.kotnoColumn)
        End Function

        Public Sub SetkotnoNull()
            Me(Me.tabletblkotflow.kotnoColumn) = Convert.DBNull
        End Sub

        Public Function IsflowcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblkotflow.flowcodeColumn)
        End Function

        Public Sub SetflowcodeNull()
            Me(Me.tabletblkotflow.flowcodeColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblkotflowRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblkotflowRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblkotflowRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblkotflowRow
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
    Public Class tblkotmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnkotno As DataColumn

        Private columnkotdt As DataColumn

        Private columnuserid As DataColumn

        Private columntblid As DataColumn

        Private columnflag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblkotmst"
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

        Public ReadOnly Property kotnoColumn() As DataColumn
            Get
                Return Me.columnkotno
            End Get
        End Property

        Public ReadOnly Property kotdtColumn() As DataColumn
            Get
                Return Me.columnkotdt
            End Get
        End Property

        Public ReadOnly Property useridColumn() As DataColumn
            Get
                Return Me.columnuserid
            End Get
        End Property

        Public ReadOnly Property tblidColumn() As DataColumn
            Get
                Return Me.columntblid
            End Get
        End Property

        Public ReadOnly Property flagColumn() As DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblkotmstRow
            Get
                Return CType(Me.Rows(index),tblkotmstRow)
            End Get
        End Property

        Public Event tblkotmstRowChanging As tblkotmstRowChangeEventHandler

        Public Event tblkotmstRowChanged As tblkotmstRowChangeEventHandler

        Public Event tblkotmstRowDeleting As tblkotmstRowChangeEventHandler

        Public Event tblkotmstRowDeleted As tblkotmstRowChangeEventHandler

        Public Overloads Sub AddtblkotmstRow(ByVal row As tblkotmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblkotmstRow(ByVal kotno As String, ByVal kotdt As Date, ByVal userid As Decimal, ByVal tblid As Decimal, ByVal flag As Decimal) As tblkotmstRow
            Dim rowtblkotmstRow As tblkotmstRow = CType(Me.NewRow,tblkotmstRow)
            Dim columnValuesArray() As Object = New Object() {kotno, kotdt, userid, tblid, flag}
            rowtblkotmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblkotmstRow)
            Return rowtblkotmstRow
        End Function

        Public Function FindBykotno(ByVal kotno As String) As tblkotmstRow
            Return CType(Me.Rows.Find(New Object() {kotno}),tblkotmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblkotmstDataTable = CType(MyBase.Clone,tblkotmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblkotmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnkotno = MyBase.Columns("kotno")
            Me.columnkotdt = MyBase.Columns("kotdt")
            Me.columnuserid = MyBase.Columns("userid")
            Me.columntblid = MyBase.Columns("tblid")
            Me.columnflag = MyBase.Columns("flag")
        End Sub

        Private Sub InitClass()
            Me.columnkotno = New DataColumn("kotno", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotno)
            Me.columnkotdt = New DataColumn("kotdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnkotdt)
            Me.columnuserid = New DataColumn("userid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnuserid)
            Me.columntblid = New DataColumn("tblid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblid)
            Me.columnflag = New DataColumn("flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnkotno}, true))
            Me.columnkotno.AllowDBNull = false
            Me.columnkotno.Unique = true
            Me.columnkotno.MaxLength = 50
        End Sub

        Public Function NewtblkotmstRow() As tblkotmstRow
            Return CType(Me.NewRow,tblkotmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblkotmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblkotmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblkotmstRowChanged(Me, New tblkotmstRowChangeEvent(CType(e.Row,tblkotmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblkotmstRowChanging(Me, New tblkotmstRowChangeEvent(CType(e.Row,tblkotmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblkotmstRowDeleted(Me, New tblkotmstRowChangeEvent(CType(e.Row,tblkotmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblkotmstRowDeleting(Me, New tblkotmstRowChangeEvent(CType(e.Row,tblkotmstRow), e.Action))
        End Sub

        Public Sub RemovetblkotmstRow(ByVal row As tblkotmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblkotmstDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblkotmstRow
        Inherits DataRow

        Private tabletblkotmst As tblkotmstDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblkotmst = CType(Me.Table,tblkotmstDataTable)
        End Sub

        Public Property kotno() As String
            Get
                Return CType(Me(Me.tabletblkotmst.kotnoColumn),String)
            End Get
            Set
                Me(Me.tabletblkotmst.kotnoColumn) = value
            End Set
        End Property

        Public Property kotdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblkotmst.kotdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'kotdt' in table 'tblkotmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotmst.kotdtColumn) = value
            End Set
        End Property

        Public Property userid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotmst.useridColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'userid' in table 'tblkotmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotmst.useridColumn) = value
            End Set
        End Property

        Public Property tblid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotmst.tblidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblid' in table 'tblkotmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotmst.tblidColumn) = value
            End Set
        End Property

        Public Property flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblkotmst.flagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flag' in table 'tblkotmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblkotmst.flagColumn) = value
            End Set
        End Property

        Public Function IskotdtNull() As Boolean
            Return Me.IsNull(Me.tabletblkotmst.kotdtColumn)
        End Function

        Public Sub SetkotdtNull()
            Me(Me.tabletblkotmst.kotdtColumn) = Convert.DBNull
        End Sub

        Public Function IsuseridNull() As Boolean
            Return Me.IsNull(Me.tabletblkotmst.useridColumn)
        End Function

        Public Sub SetuseridNull()
            Me(Me.tabletblkotmst.useridColumn) = Convert.DBNull
        End Sub

        Public Function IstblidNull() As Boolean
            Return Me.IsNull(Me.tabletblkotmst.tblidColumn)
        End Function

        Public Sub SettblidNull()
            Me(Me.tabletblkotmst.tblidColumn) = Convert.DBNull
        End Sub

        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tabletblkotmst.flagColumn)
        End Function

        Public Sub SetflagNull()
            Me(Me.tabletblkotmst.flagColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblkotmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblkotmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblkotmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblkotmstRow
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
    Partial Public Class tbllocmstDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tbllocmst"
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

        Public ReadOnly Property LoccodeColumn() As DataColumn
            Get
                Return Me.columnLoccode
            End Get
        End Property

        Public ReadOnly Property locnameColumn() As DataColumn
            Get
                Return Me.columnlocname
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property TinNoColumn() As DataColumn
            Get
                Return Me.columnTinNo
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

        Public ReadOnly Property LoccTagColumn() As DataColumn
            Get
                Return Me.columnLoccTag
            End Get
        End Property

        Public ReadOnly Property CompanyCodeColumn() As DataColumn
            Get
                Return Me.columnCompanyCode
            End Get
        End Property

        Public ReadOnly Property RegkeyColumn() As DataColumn
            Get
                Return Me.columnRegkey
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tbllocmstRow
            Get
                Return CType(Me.Rows(index),tbllocmstRow)
            End Get
        End Property

        Public Event tbllocmstRowChanging As tbllocmstRowChangeEventHandler

        Public Event tbllocmstRowChanged As tbllocmstRowChangeEventHandler

        Public Event tbllocmstRowDeleting As tbllocmstRowChangeEventHandler

        Public Event tbllocmstRowDeleted As tbllocmstRowChangeEventHandler

        Public Overloads Sub AddtbllocmstRow(ByVal row As tbllocmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtbllocmstRow(ByVal Loccode As String, ByVal locname As String, ByVal Flag As String, ByVal TinNo As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Pincode As String, ByVal Ph As String, ByVal EmailID As String, ByVal LoccTag As String, ByVal CompanyCode As String, ByVal Regkey As Decimal) As tbllocmstRow
            Dim rowtbllocmstRow As tbllocmstRow = CType(Me.NewRow,tbllocmstRow)
            Dim columnValuesArray() As Object = New Object() {Loccode, locname, Flag, TinNo, Address1, Address2, City, State, Pincode, Ph, EmailID, LoccTag, CompanyCode, Regkey}
            rowtbllocmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbllocmstRow)
            Return rowtbllocmstRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tbllocmstDataTable = CType(MyBase.Clone,tbllocmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tbllocmstDataTable()
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbllocmstRow
        Inherits DataRow

        Private tabletbllocmst As tbllocmstDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbllocmst = CType(Me.Table,tbllocmstDataTable)
        End Sub

        Public Property Loccode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.LoccodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Loccode' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.LoccodeColumn) = value
            End Set
        End Property

        Public Property locname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.locnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'locname' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.locnameColumn) = value
            End Set
        End Property

        Public Property Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.FlagColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.FlagColumn) = value
            End Set
        End Property

        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.TinNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TinNo' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.TinNoColumn) = value
            End Set
        End Property

        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.Address1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.Address1Column) = value
            End Set
        End Property

        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.Address2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.Address2Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.CityColumn) = value
            End Set
        End Property

        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.StateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.StateColumn) = value
            End Set
        End Property

        Public Property Pincode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.PincodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Pincode' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.PincodeColumn) = value
            End Set
        End Property

        Public Property Ph() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.PhColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ph' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.PhColumn) = value
            End Set
        End Property

        Public Property EmailID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.EmailIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailID' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.EmailIDColumn) = value
            End Set
        End Property

        Public Property LoccTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.LoccTagColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LoccTag' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.LoccTagColumn) = value
            End Set
        End Property

        Public Property CompanyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.CompanyCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CompanyCode' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.CompanyCodeColumn) = value
            End Set
        End Property

        Public Property Regkey() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbllocmst.RegkeyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Regkey' in table 'tbllocmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbllocmst.RegkeyColumn) = value
            End Set
        End Property

        Public Function IsLoccodeNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.LoccodeColumn)
        End Function

        Public Sub SetLoccodeNull()
            Me(Me.tabletbllocmst.LoccodeColumn) = Convert.DBNull
        End Sub

        Public Function IslocnameNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.locnameColumn)
        End Function

        Public Sub SetlocnameNull()
            Me(Me.tabletbllocmst.locnameColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tabletbllocmst.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.TinNoColumn)
        End Function

        Public Sub SetTinNoNull()
            Me(Me.tabletbllocmst.TinNoColumn) = Convert.DBNull
        End Sub

        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.Address1Column)
        End Function

        Public Sub SetAddress1Null()
            Me(Me.tabletbllocmst.Address1Column) = Convert.DBNull
        End Sub

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.Address2Column)
        End Function

        Public Sub SetAddress2Null()
            Me(Me.tabletbllocmst.Address2Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tabletbllocmst.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tabletbllocmst.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsPincodeNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.PincodeColumn)
        End Function

        Public Sub SetPincodeNull()
            Me(Me.tabletbllocmst.PincodeColumn) = Convert.DBNull
        End Sub

        Public Function IsPhNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.PhColumn)
        End Function

        Public Sub SetPhNull()
            Me(Me.tabletbllocmst.PhColumn) = Convert.DBNull
        End Sub

        Public Function IsEmailIDNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.EmailIDColumn)
        End Function

        Public Sub SetEmailIDNull()
            Me(Me.tabletbllocmst.EmailIDColumn) = Convert.DBNull
        End Sub

        Public Function IsLoccTagNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.LoccTagColumn)
        End Function

        Public Sub SetLoccTagNull()
            Me(Me.tabletbllocmst.LoccTagColumn) = Convert.DBNull
        End Sub

        Public Function IsCompanyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.CompanyCodeColumn)
        End Function

        Public Sub SetCompanyCodeNull()
            Me(Me.tabletbllocmst.CompanyCodeColumn) = Convert.DBNull
        End Sub

        Public Function IsRegkeyNull() As Boolean
            Return Me.IsNull(Me.tabletbllocmst.RegkeyColumn)
        End Function

        Public Sub SetRegkeyNull()
            Me(Me.tabletbllocmst.RegkeyColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbllocmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tbllocmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tbllocmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tbllocmstRow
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

    Partial Public Class tblloctblmstDataTable
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblloctblmstDataTable")
        End Function
    End Class

    Partial Public Class tblloctblmstRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblloctblmst = CType(Me.Table,tblloctblmstDataTable)
        End Sub

        Public Property tblid() As Decimal
            Get
                Return CType(Me(Me.tabletblloctblmst.tblidColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblloctblmst.tblidColumn) = value
            End Set
        End Property

        Public Property tblname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblloctblmst.tblnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tblname' in table 'tblloctblmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblloctblmst.tblnameColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblloctblmst.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tblloctblmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblloctblmst.FlagColumn) = value
            End Set
        End Property

        Public Property loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblloctblmst.loccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'tblloctblmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblloctblmst.loccodeColumn) = value
            End Set
        End Property

        Public Function IstblnameNull() As Boolean
            Return Me.IsNull(Me.tabletblloctblmst.tblnameColumn)
        End Function

        Public Sub SettblnameNull()
            Me(Me.tabletblloctblmst.tblnameColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblloctblmst.FlagColumn)
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblloctblmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblloctblmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblloctblmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblloctblmstRow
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
