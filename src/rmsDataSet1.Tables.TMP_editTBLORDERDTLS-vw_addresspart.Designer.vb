Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TMP_editTBLORDERDTLSDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnORDERNO As DataColumn

        Private columnPRODUCTCODE As DataColumn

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
            Me.TableName = "TMP_editTBLORDERDTLS"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TMP_editTBLORDERDTLSRow
            Get
                Return CType(Me.Rows(index),TMP_editTBLORDERDTLSRow)
            End Get
        End Property

        Public Event TMP_editTBLORDERDTLSRowChanging As TMP_editTBLORDERDTLSRowChangeEventHandler

        Public Event TMP_editTBLORDERDTLSRowChanged As TMP_editTBLORDERDTLSRowChangeEventHandler

        Public Event TMP_editTBLORDERDTLSRowDeleting As TMP_editTBLORDERDTLSRowChangeEventHandler

        Public Event TMP_editTBLORDERDTLSRowDeleted As TMP_editTBLORDERDTLSRowChangeEventHandler

        Public Overloads Sub AddTMP_editTBLORDERDTLSRow(ByVal row As TMP_editTBLORDERDTLSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTMP_editTBLORDERDTLSRow(ByVal ORDERNO As Decimal, ByVal PRODUCTCODE As Decimal, ByVal QTY As Decimal, ByVal RATE As Decimal, ByVal DISCOUNT As Decimal, ByVal AMOUNT As Decimal, ByVal TAXCODE As Decimal, ByVal TAXRATE As Decimal, ByVal Flag As Decimal, ByVal Taxamount As Decimal) As TMP_editTBLORDERDTLSRow
            Dim rowTMP_editTBLORDERDTLSRow As TMP_editTBLORDERDTLSRow = CType(Me.NewRow,TMP_editTBLORDERDTLSRow)
            Dim columnValuesArray() As Object = New Object() {ORDERNO, PRODUCTCODE, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, Nothing, Flag, Taxamount}
            rowTMP_editTBLORDERDTLSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTMP_editTBLORDERDTLSRow)
            Return rowTMP_editTBLORDERDTLSRow
        End Function

        Public Function FindBySNO(ByVal SNO As Decimal) As TMP_editTBLORDERDTLSRow
            Return CType(Me.Rows.Find(New Object() {SNO}),TMP_editTBLORDERDTLSRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As TMP_editTBLORDERDTLSDataTable = CType(MyBase.Clone,TMP_editTBLORDERDTLSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New TMP_editTBLORDERDTLSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnORDERNO = MyBase.Columns("ORDERNO")
            Me.columnPRODUCTCODE = MyBase.Columns("PRODUCTCODE")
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
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSNO}, true))
            Me.columnSNO.AutoIncrement = true
            Me.columnSNO.AutoIncrementSeed = -1
            Me.columnSNO.AutoIncrementStep = -1
            Me.columnSNO.AllowDBNull = false
            Me.columnSNO.ReadOnly = true
            Me.columnSNO.Unique = true
        End Sub

        Public Function NewTMP_editTBLORDERDTLSRow() As TMP_editTBLORDERDTLSRow
            Return CType(Me.NewRow,TMP_editTBLORDERDTLSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TMP_editTBLORDERDTLSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TMP_editTBLORDERDTLSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TMP_editTBLORDERDTLSRowChanged(Me, New TMP_editTBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_editTBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TMP_editTBLORDERDTLSRowChanging(Me, New TMP_editTBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_editTBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TMP_editTBLORDERDTLSRowDeleted(Me, New TMP_editTBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_editTBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TMP_editTBLORDERDTLSRowDeleting(Me, New TMP_editTBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_editTBLORDERDTLSRow), e.Action))
        End Sub

        Public Sub RemoveTMP_editTBLORDERDTLSRow(ByVal row As TMP_editTBLORDERDTLSRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TMP_editTBLORDERDTLSDataTable")
        End Function
    End Class

    Partial Public Class TMP_editTBLORDERDTLSRow
        Public Function IsPRODUCTCODENull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.PRODUCTCODEColumn)
        End Function

        Public Sub SetPRODUCTCODENull()
            Me(Me.tableTMP_editTBLORDERDTLS.PRODUCTCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.QTYColumn)
        End Function

        Public Sub SetQTYNull()
            Me(Me.tableTMP_editTBLORDERDTLS.QTYColumn) = Convert.DBNull
        End Sub

        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.RATEColumn)
        End Function

        Public Sub SetRATENull()
            Me(Me.tableTMP_editTBLORDERDTLS.RATEColumn) = Convert.DBNull
        End Sub

        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.DISCOUNTColumn)
        End Function

        Public Sub SetDISCOUNTNull()
            Me(Me.tableTMP_editTBLORDERDTLS.DISCOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.AMOUNTColumn)
        End Function

        Public Sub SetAMOUNTNull()
            Me(Me.tableTMP_editTBLORDERDTLS.AMOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXCODENull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.TAXCODEColumn)
        End Function

        Public Sub SetTAXCODENull()
            Me(Me.tableTMP_editTBLORDERDTLS.TAXCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXRATENull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.TAXRATEColumn)
        End Function

        Public Sub SetTAXRATENull()
            Me(Me.tableTMP_editTBLORDERDTLS.TAXRATEColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tableTMP_editTBLORDERDTLS.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxamountNull() As Boolean
            Return Me.IsNull(Me.tableTMP_editTBLORDERDTLS.TaxamountColumn)
        End Function

        Public Sub SetTaxamountNull()
            Me(Me.tableTMP_editTBLORDERDTLS.TaxamountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TMP_editTBLORDERDTLSRowChangeEvent
        Inherits EventArgs

        Private eventRow As TMP_editTBLORDERDTLSRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TMP_editTBLORDERDTLSRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TMP_editTBLORDERDTLSRow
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
    Public Class TMP_TBLORDERDTLSDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnORDERNO As DataColumn

        Private columnPRODUCTCODE As DataColumn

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
            Me.TableName = "TMP_TBLORDERDTLS"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TMP_TBLORDERDTLSRow
            Get
                Return CType(Me.Rows(index),TMP_TBLORDERDTLSRow)
            End Get
        End Property

        Public Event TMP_TBLORDERDTLSRowChanging As TMP_TBLORDERDTLSRowChangeEventHandler

        Public Event TMP_TBLORDERDTLSRowChanged As TMP_TBLORDERDTLSRowChangeEventHandler

        Public Event TMP_TBLORDERDTLSRowDeleting As TMP_TBLORDERDTLSRowChangeEventHandler

        Public Event TMP_TBLORDERDTLSRowDeleted As TMP_TBLORDERDTLSRowChangeEventHandler

        Public Overloads Sub AddTMP_TBLORDERDTLSRow(ByVal row As TMP_TBLORDERDTLSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTMP_TBLORDERDTLSRow(ByVal ORDERNO As Decimal, ByVal PRODUCTCODE As Decimal, ByVal QTY As Decimal, ByVal RATE As Decimal, ByVal DISCOUNT As Decimal, ByVal AMOUNT As Decimal, ByVal TAXCODE As Decimal, ByVal TAXRATE As Decimal, ByVal Flag As Decimal, ByVal Taxamount As Decimal) As TMP_TBLORDERDTLSRow
            Dim rowTMP_TBLORDERDTLSRow As TMP_TBLORDERDTLSRow = CType(Me.NewRow,TMP_TBLORDERDTLSRow)
            Dim columnValuesArray() As Object = New Object() {ORDERNO, PRODUCTCODE, QTY, RATE, DISCOUNT, AMOUNT, TAXCODE, TAXRATE, Nothing, Flag, Taxamount}
            rowTMP_TBLORDERDTLSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTMP_TBLORDERDTLSRow)
            Return rowTMP_TBLORDERDTLSRow
        End Function

        Public Function FindBySNO(ByVal SNO As Decimal) As TMP_TBLORDERDTLSRow
            Return CType(Me.Rows.Find(New Object() {SNO}),TMP_TBLORDERDTLSRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As TMP_TBLORDERDTLSDataTable = CType(MyBase.Clone,TMP_TBLORDERDTLSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New TMP_TBLORDERDTLSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnORDERNO = MyBase.Columns("ORDERNO")
            Me.columnPRODUCTCODE = MyBase.Columns("PRODUCTCODE")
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
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSNO}, true))
            Me.columnSNO.AutoIncrement = true
            Me.columnSNO.AutoIncrementSeed = -1
            Me.columnSNO.AutoIncrementStep = -1
            Me.columnSNO.AllowDBNull = false
            Me.columnSNO.ReadOnly = true
            Me.columnSNO.Unique = true
        End Sub

        Public Function NewTMP_TBLORDERDTLSRow() As TMP_TBLORDERDTLSRow
            Return CType(Me.NewRow,TMP_TBLORDERDTLSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TMP_TBLORDERDTLSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TMP_TBLORDERDTLSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TMP_TBLORDERDTLSRowChanged(Me, New TMP_TBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_TBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TMP_TBLORDERDTLSRowChanging(Me, New TMP_TBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_TBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TMP_TBLORDERDTLSRowDeleted(Me, New TMP_TBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_TBLORDERDTLSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TMP_TBLORDERDTLSRowDeleting(Me, New TMP_TBLORDERDTLSRowChangeEvent(CType(e.Row,TMP_TBLORDERDTLSRow), e.Action))
        End Sub

        Public Sub RemoveTMP_TBLORDERDTLSRow(ByVal row As TMP_TBLORDERDTLSRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TMP_TBLORDERDTLSDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TMP_TBLORDERDTLSRow
        Inherits DataRow

        Private tableTMP_TBLORDERDTLS As TMP_TBLORDERDTLSDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMP_TBLORDERDTLS = CType(Me.Table,TMP_TBLORDERDTLSDataTable)
        End Sub

        Public Property ORDERNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.ORDERNOColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ORDERNO' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.ORDERNOColumn) = value
            End Set
        End Property

        Public Property PRODUCTCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.PRODUCTCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PRODUCTCODE' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.PRODUCTCODEColumn) = value
            End Set
        End Property

        Public Property QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.QTYColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'QTY' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.QTYColumn) = value
            End Set
        End Property

        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.RATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RATE' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.RATEColumn) = value
            End Set
        End Property

        Public Property DISCOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.DISCOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DISCOUNT' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.DISCOUNTColumn) = value
            End Set
        End Property

        Public Property AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.AMOUNTColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AMOUNT' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.AMOUNTColumn) = value
            End Set
        End Property

        Public Property TAXCODE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.TAXCODEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXCODE' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.TAXCODEColumn) = value
            End Set
        End Property

        Public Property TAXRATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.TAXRATEColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TAXRATE' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.TAXRATEColumn) = value
            End Set
        End Property

        Public Property SNO() As Decimal
            Get
                Return CType(Me(Me.tableTMP_TBLORDERDTLS.SNOColumn),Decimal)
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.SNOColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.FlagColumn) = value
            End Set
        End Property

        Public Property Taxamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMP_TBLORDERDTLS.TaxamountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Taxamount' in table 'TMP_TBLORDERDTLS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTMP_TBLORDERDTLS.TaxamountColumn) = value
            End Set
        End Property

        Public Function IsORDERNONull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.ORDERNOColumn)
        End Function

        Public Sub SetORDERNONull()
            Me(Me.tableTMP_TBLORDERDTLS.ORDERNOColumn) = Convert.DBNull
        End Sub

        Public Function IsPRODUCTCODENull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.PRODUCTCODEColumn)
        End Function

        Public Sub SetPRODUCTCODENull()
            Me(Me.tableTMP_TBLORDERDTLS.PRODUCTCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsQTYNull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.QTYColumn)
        End Function

        Public Sub SetQTYNull()
            Me(Me.tableTMP_TBLORDERDTLS.QTYColumn) = Convert.DBNull
        End Sub

        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.RATEColumn)
        End Function

        Public Sub SetRATENull()
            Me(Me.tableTMP_TBLORDERDTLS.RATEColumn) = Convert.DBNull
        End Sub

        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.DISCOUNTColumn)
        End Function

        Public Sub SetDISCOUNTNull()
            Me(Me.tableTMP_TBLORDERDTLS.DISCOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.AMOUNTColumn)
        End Function

        Public Sub SetAMOUNTNull()
            Me(Me.tableTMP_TBLORDERDTLS.AMOUNTColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXCODENull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.TAXCODEColumn)
        End Function

        Public Sub SetTAXCODENull()
            Me(Me.tableTMP_TBLORDERDTLS.TAXCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsTAXRATENull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.TAXRATEColumn)
        End Function

        Public Sub SetTAXRATENull()
            Me(Me.tableTMP_TBLORDERDTLS.TAXRATEColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tableTMP_TBLORDERDTLS.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxamountNull() As Boolean
            Return Me.IsNull(Me.tableTMP_TBLORDERDTLS.TaxamountColumn)
        End Function

        Public Sub SetTaxamountNull()
            Me(Me.tableTMP_TBLORDERDTLS.TaxamountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TMP_TBLORDERDTLSRowChangeEvent
        Inherits EventArgs

        Private eventRow As TMP_TBLORDERDTLSRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TMP_TBLORDERDTLSRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TMP_TBLORDERDTLSRow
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
    Public Class vw_acc_BillwiseosDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnBillNo As DataColumn

        Private columnBilldt As DataColumn

        Private columnOsAmount As DataColumn

        Private columnGrandTotal As DataColumn

        Private columncustomerID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnOrderNo As DataColumn

        Private columnOrderdt As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_acc_Billwiseos"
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

        Public ReadOnly Property OsAmountColumn() As DataColumn
            Get
                Return Me.columnOsAmount
            End Get
        End Property

        Public ReadOnly Property GrandTotalColumn() As DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property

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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_acc_BillwiseosRow
            Get
                Return CType(Me.Rows(index),vw_acc_BillwiseosRow)
            End Get
        End Property

        Public Event vw_acc_BillwiseosRowChanging As vw_acc_BillwiseosRowChangeEventHandler

        Public Event vw_acc_BillwiseosRowChanged As vw_acc_BillwiseosRowChangeEventHandler

        Public Event vw_acc_BillwiseosRowDeleting As vw_acc_BillwiseosRowChangeEventHandler

        Public Event vw_acc_BillwiseosRowDeleted As vw_acc_BillwiseosRowChangeEventHandler

        Public Overloads Sub Addvw_acc_BillwiseosRow(ByVal row As vw_acc_BillwiseosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_acc_BillwiseosRow(ByVal BillNo As Decimal, ByVal Billdt As Date, ByVal OsAmount As Decimal, ByVal GrandTotal As Decimal, ByVal customerID As Decimal, ByVal CustomerName As String, ByVal OrderNo As Decimal, ByVal Orderdt As Date) As vw_acc_BillwiseosRow
            Dim rowvw_acc_BillwiseosRow As vw_acc_BillwiseosRow = CType(Me.NewRow,vw_acc_BillwiseosRow)
            Dim columnValuesArray() As Object = New Object() {BillNo, Billdt, OsAmount, GrandTotal, customerID, CustomerName, OrderNo, Orderdt}
            rowvw_acc_BillwiseosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_acc_BillwiseosRow)
            Return rowvw_acc_BillwiseosRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_acc_BillwiseosDataTable = CType(MyBase.Clone,vw_acc_BillwiseosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_acc_BillwiseosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnBilldt = MyBase.Columns("Billdt")
            Me.columnOsAmount = MyBase.Columns("OsAmount")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnOrderdt = MyBase.Columns("Orderdt")
        End Sub

        Private Sub InitClass()
            Me.columnBillNo = New DataColumn("BillNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnBilldt = New DataColumn("Billdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBilldt)
            Me.columnOsAmount = New DataColumn("OsAmount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOsAmount)
            Me.columnGrandTotal = New DataColumn("GrandTotal", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnOrderdt = New DataColumn("Orderdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdt)
            Me.columnOrderNo.AllowDBNull = false
        End Sub

        Public Function Newvw_acc_BillwiseosRow() As vw_acc_BillwiseosRow
            Return CType(Me.NewRow,vw_acc_BillwiseosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_acc_BillwiseosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_acc_BillwiseosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_acc_BillwiseosRowChanged(Me, New vw_acc_BillwiseosRowChangeEvent(CType(e.Row,vw_acc_BillwiseosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_acc_BillwiseosRowChanging(Me, New vw_acc_BillwiseosRowChangeEvent(CType(e.Row,vw_acc_BillwiseosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_acc_BillwiseosRowDeleted(Me, New vw_acc_BillwiseosRowChangeEvent(CType(e.Row,vw_acc_BillwiseosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_acc_BillwiseosRowDeleting(Me, New vw_acc_BillwiseosRowChangeEvent(CType(e.Row,vw_acc_BillwiseosRow), e.Action))
        End Sub

        Public Sub Removevw_acc_BillwiseosRow(ByVal row As vw_acc_BillwiseosRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_acc_BillwiseosDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_acc_BillwiseosRow
        Inherits DataRow

        Private tablevw_acc_Billwiseos As vw_acc_BillwiseosDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_acc_Billwiseos = CType(Me.Table,vw_acc_BillwiseosDataTable)
        End Sub

        Public Property BillNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.BillNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BillNo' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.BillNoColumn) = value
            End Set
        End Property

        Public Property Billdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.BilldtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billdt' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.BilldtColumn) = value
            End Set
        End Property

        Public Property OsAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.OsAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OsAmount' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.OsAmountColumn) = value
            End Set
        End Property

        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.GrandTotalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GrandTotal' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.GrandTotalColumn) = value
            End Set
        End Property

        Public Property customerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.customerIDColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'customerID' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.customerIDColumn) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.CustomerNameColumn) = value
            End Set
        End Property

        Public Property OrderNo() As Decimal
            Get
                Return CType(Me(Me.tablevw_acc_Billwiseos.OrderNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.OrderNoColumn) = value
            End Set
        End Property

        Public Property Orderdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_acc_Billwiseos.OrderdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Orderdt' in table 'vw_acc_Billwiseos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_acc_Billwiseos.OrderdtColumn) = value
            End Set
        End Property

        Public Function IsBillNoNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.BillNoColumn)
        End Function

        Public Sub SetBillNoNull()
            Me(Me.tablevw_acc_Billwiseos.BillNoColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tablevw_acc_Billwiseos.BilldtColumn) = Convert.DBNull
        End Sub

        Public Function IsOsAmountNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.OsAmountColumn)
        End Function

        Public Sub SetOsAmountNull()
            Me(Me.tablevw_acc_Billwiseos.OsAmountColumn) = Convert.DBNull
        End Sub

        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.GrandTotalColumn)
        End Function

        Public Sub SetGrandTotalNull()
            Me(Me.tablevw_acc_Billwiseos.GrandTotalColumn) = Convert.DBNull
        End Sub

        Public Function IscustomerIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.customerIDColumn)
        End Function

        Public Sub SetcustomerIDNull()
            Me(Me.tablevw_acc_Billwiseos.customerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tablevw_acc_Billwiseos.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsOrderdtNull() As Boolean
            Return Me.IsNull(Me.tablevw_acc_Billwiseos.OrderdtColumn)
        End Function

        Public Sub SetOrderdtNull()
            Me(Me.tablevw_acc_Billwiseos.OrderdtColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_acc_BillwiseosRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_acc_BillwiseosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_acc_BillwiseosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_acc_BillwiseosRow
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
    Public Class vw_addresspartDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnAddressline1 As DataColumn

        Private columnAddressline2 As DataColumn

        Private columnAddressline3 As DataColumn

        Private columnCity As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_addresspart"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_addresspartRow
            Get
                Return CType(Me.Rows(index),vw_addresspartRow)
            End Get
        End Property

        Public Event vw_addresspartRowChanging As vw_addresspartRowChangeEventHandler

        Public Event vw_addresspartRowChanged As vw_addresspartRowChangeEventHandler

        Public Event vw_addresspartRowDeleting As vw_addresspartRowChangeEventHandler

        Public Event vw_addresspartRowDeleted As vw_addresspartRowChangeEventHandler

        Public Overloads Sub Addvw_addresspartRow(ByVal row As vw_addresspartRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_addresspartRow(ByVal CUSTOMERID As Decimal, ByVal Addressline1 As String, ByVal Addressline2 As String, ByVal Addressline3 As String, ByVal City As String) As vw_addresspartRow
            Dim rowvw_addresspartRow As vw_addresspartRow = CType(Me.NewRow,vw_addresspartRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMERID, Addressline1, Addressline2, Addressline3, City}
            rowvw_addresspartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_addresspartRow)
            Return rowvw_addresspartRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_addresspartDataTable = CType(MyBase.Clone,vw_addresspartDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_addresspartDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnAddressline1 = MyBase.Columns("Addressline1")
            Me.columnAddressline2 = MyBase.Columns("Addressline2")
            Me.columnAddressline3 = MyBase.Columns("Addressline3")
            Me.columnCity = MyBase.Columns("City")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnAddressline1 = New DataColumn("Addressline1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline1)
            Me.columnAddressline2 = New DataColumn("Addressline2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline2)
            Me.columnAddressline3 = New DataColumn("Addressline3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline3)
            Me.columnCity = New DataColumn("City", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCUSTOMERID.AllowDBNull = false
        End Sub

        Public Function Newvw_addresspartRow() As vw_addresspartRow
            Return CType(Me.NewRow,vw_addresspartRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_addresspartRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_addresspartRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_addresspartRowChanged(Me, New vw_addresspartRowChangeEvent(CType(e.Row,vw_addresspartRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_addresspartRowChanging(Me, New vw_addresspartRowChangeEvent(CType(e.Row,vw_addresspartRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_addresspartRowDeleted(Me, New vw_addresspartRowChangeEvent(CType(e.Row,vw_addresspartRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_addresspartRowDeleting(Me, New vw_addresspartRowChangeEvent(CType(e.Row,vw_addresspartRow), e.Action))
        End Sub

        Public Sub Removevw_addresspartRow(ByVal row As vw_addresspartRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_addresspartDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_addresspartRow
        Inherits DataRow

        Private tablevw_addresspart As vw_addresspartDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_addresspart = CType(Me.Table,vw_addresspartDataTable)
        End Sub

        Public Property CUSTOMERID() As Decimal
            Get
                Return CType(Me(Me.tablevw_addresspart.CUSTOMERIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_addresspart.CUSTOMERIDColumn) = value
            End Set
        End Property

        Public Property Addressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_addresspart.Addressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline1' in table 'vw_addresspart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_addresspart.Addressline1Column) = value
            End Set
        End Property

        Public Property Addressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_addresspart.Addressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline2' in table 'vw_addresspart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_addresspart.Addressline2Column) = value
            End Set
        End Property

        Public Property Addressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_addresspart.Addressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline3' in table 'vw_addresspart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_addresspart.Addressline3Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_addresspart.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'vw_addresspart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_addresspart.CityColumn) = value
            End Set
        End Property

        Public Function IsAddressline1Null() As Boolean
            Return Me.IsNull(Me.tablevw_addresspart.Addressline1Column)
        End Function

        Public Sub SetAddressline1Null()
            Me(Me.tablevw_addresspart.Addressline1Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline2Null() As Boolean
            Return Me.IsNull(Me.tablevw_addresspart.Addressline2Column)
        End Function

        Public Sub SetAddressline2Null()
            Me(Me.tablevw_addresspart.Addressline2Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline3Null() As Boolean
            Return Me.IsNull(Me.tablevw_addresspart.Addressline3Column)
        End Function

        Public Sub SetAddressline3Null()
            Me(Me.tablevw_addresspart.Addressline3Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tablevw_addresspart.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tablevw_addresspart.CityColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_addresspartRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_addresspartRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_addresspartRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_addresspartRow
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
