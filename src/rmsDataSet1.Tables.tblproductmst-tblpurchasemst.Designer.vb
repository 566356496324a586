Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblproductmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnProductCode As DataColumn

        Private columnProductName As DataColumn

        Private columnTaxCode As DataColumn

        Private columnFlag As DataColumn

        Private columnRate As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblproductmst"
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

        Public ReadOnly Property TaxCodeColumn() As DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblproductmstRow
            Get
                Return CType(Me.Rows(index),tblproductmstRow)
            End Get
        End Property

        Public Event tblproductmstRowChanging As tblproductmstRowChangeEventHandler

        Public Event tblproductmstRowChanged As tblproductmstRowChangeEventHandler

        Public Event tblproductmstRowDeleting As tblproductmstRowChangeEventHandler

        Public Event tblproductmstRowDeleted As tblproductmstRowChangeEventHandler

        Public Overloads Sub AddtblproductmstRow(ByVal row As tblproductmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblproductmstRow(ByVal ProductName As String, ByVal TaxCode As Decimal, ByVal Flag As Decimal, ByVal Rate As Decimal) As tblproductmstRow
            Dim rowtblproductmstRow As tblproductmstRow = CType(Me.NewRow,tblproductmstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProductName, TaxCode, Flag, Rate}
            rowtblproductmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblproductmstRow)
            Return rowtblproductmstRow
        End Function

        Public Function FindByProductCode(ByVal ProductCode As Decimal) As tblproductmstRow
            Return CType(Me.Rows.Find(New Object() {ProductCode}),tblproductmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblproductmstDataTable = CType(MyBase.Clone,tblproductmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblproductmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnProductCode = MyBase.Columns("ProductCode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnRate = MyBase.Columns("Rate")
        End Sub

        Private Sub InitClass()
            Me.columnProductCode = New DataColumn("ProductCode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnTaxCode = New DataColumn("TaxCode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnProductCode}, true))
            Me.columnProductCode.AutoIncrement = true
            Me.columnProductCode.AutoIncrementSeed = -1
            Me.columnProductCode.AutoIncrementStep = -1
            Me.columnProductCode.AllowDBNull = false
            Me.columnProductCode.ReadOnly = true
            Me.columnProductCode.Unique = true
            Me.columnProductName.MaxLength = 100
        End Sub

        Public Function NewtblproductmstRow() As tblproductmstRow
            Return CType(Me.NewRow,tblproductmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblproductmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblproductmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblproductmstRowChanged(Me, New tblproductmstRowChangeEvent(CType(e.Row,tblproductmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblproductmstRowChanging(Me, New tblproductmstRowChangeEvent(CType(e.Row,tblproductmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblproductmstRowDeleted(Me, New tblproductmstRowChangeEvent(CType(e.Row,tblproductmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblproductmstRowDeleting(Me, New tblproductmstRowChangeEvent(CType(e.Row,tblproductmstRow), e.Action))
        End Sub

        Public Sub RemovetblproductmstRow(ByVal row As tblproductmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblproductmstDataTable")
        End Function
    End Class

    Partial Public Class tblproductmstRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblproductmst = CType(Me.Table,tblproductmstDataTable)
        End Sub

        Public Property ProductCode() As Decimal
            Get
                Return CType(Me(Me.tabletblproductmst.ProductCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblproductmst.ProductCodeColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblproductmst.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'tblproductmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblproductmst.ProductNameColumn) = value
            End Set
        End Property

        Public Property TaxCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblproductmst.TaxCodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxCode' in table 'tblproductmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblproductmst.TaxCodeColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblproductmst.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tblproductmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblproductmst.FlagColumn) = value
            End Set
        End Property

        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblproductmst.RateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Rate' in table 'tblproductmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblproductmst.RateColumn) = value
            End Set
        End Property

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tabletblproductmst.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tabletblproductmst.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblproductmst.TaxCodeColumn)
        End Function

        Public Sub SetTaxCodeNull()
            Me(Me.tabletblproductmst.TaxCodeColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblproductmst.FlagColumn)
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblproductmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblproductmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblproductmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblproductmstRow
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
    Public Class tblpurchasedtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSID As DataColumn

        Private columnItemcode As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columnUOM As DataColumn

        Private columnAmount As DataColumn

        Private columnPURCHASEID As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblpurchasedtls"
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

        Public ReadOnly Property ItemcodeColumn() As DataColumn
            Get
                Return Me.columnItemcode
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

        Public ReadOnly Property PURCHASEIDColumn() As DataColumn
            Get
                Return Me.columnPURCHASEID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpurchasedtlsRow
            Get
                Return CType(Me.Rows(index),tblpurchasedtlsRow)
            End Get
        End Property

        Public Event tblpurchasedtlsRowChanging As tblpurchasedtlsRowChangeEventHandler

        Public Event tblpurchasedtlsRowChanged As tblpurchasedtlsRowChangeEventHandler

        Public Event tblpurchasedtlsRowDeleting As tblpurchasedtlsRowChangeEventHandler

        Public Event tblpurchasedtlsRowDeleted As tblpurchasedtlsRowChangeEventHandler

        Public Overloads Sub AddtblpurchasedtlsRow(ByVal row As tblpurchasedtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblpurchasedtlsRow(ByVal Itemcode As Decimal, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal UOM As String, ByVal Amount As Decimal, ByVal PURCHASEID As Decimal) As tblpurchasedtlsRow
            Dim rowtblpurchasedtlsRow As tblpurchasedtlsRow = CType(Me.NewRow,tblpurchasedtlsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Itemcode, Qty, Rate, UOM, Amount, PURCHASEID}
            rowtblpurchasedtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpurchasedtlsRow)
            Return rowtblpurchasedtlsRow
        End Function

        Public Function FindBySID(ByVal SID As Decimal) As tblpurchasedtlsRow
            Return CType(Me.Rows.Find(New Object() {SID}),tblpurchasedtlsRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblpurchasedtlsDataTable = CType(MyBase.Clone,tblpurchasedtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblpurchasedtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSID = MyBase.Columns("SID")
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnPURCHASEID = MyBase.Columns("PURCHASEID")
        End Sub

        Private Sub InitClass()
            Me.columnSID = New DataColumn("SID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSID)
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnUOM = New DataColumn("UOM", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnPURCHASEID = New DataColumn("PURCHASEID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPURCHASEID)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSID}, true))
            Me.columnSID.AutoIncrement = true
            Me.columnSID.AutoIncrementSeed = -1
            Me.columnSID.AutoIncrementStep = -1
            Me.columnSID.AllowDBNull = false
            Me.columnSID.ReadOnly = true
            Me.columnSID.Unique = true
            Me.columnUOM.MaxLength = 50
        End Sub

        Public Function NewtblpurchasedtlsRow() As tblpurchasedtlsRow
            Return CType(Me.NewRow,tblpurchasedtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblpurchasedtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblpurchasedtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblpurchasedtlsRowChanged(Me, New tblpurchasedtlsRowChangeEvent(CType(e.Row,tblpurchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblpurchasedtlsRowChanging(Me, New tblpurchasedtlsRowChangeEvent(CType(e.Row,tblpurchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblpurchasedtlsRowDeleted(Me, New tblpurchasedtlsRowChangeEvent(CType(e.Row,tblpurchasedtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblpurchasedtlsRowDeleting(Me, New tblpurchasedtlsRowChangeEvent(CType(e.Row,tblpurchasedtlsRow), e.Action))
        End Sub

        Public Sub RemovetblpurchasedtlsRow(ByVal row As tblpurchasedtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblpurchasedtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblpurchasedtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblpurchasedtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblpurchasedtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblpurchasedtlsRow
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
    Public Class tblpurchasedtls_DELETEDDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSID As DataColumn

        Private columnItemcode As DataColumn

        Private columnQty As DataColumn

        Private columnRate As DataColumn

        Private columnUOM As DataColumn

        Private columnAmount As DataColumn

        Private columnpurchaseid As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblpurchasedtls_DELETED"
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

        Public ReadOnly Property ItemcodeColumn() As DataColumn
            Get
                Return Me.columnItemcode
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

        Public ReadOnly Property purchaseidColumn() As DataColumn
            Get
                Return Me.columnpurchaseid
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpurchasedtls_DELETEDRow
            Get
                Return CType(Me.Rows(index),tblpurchasedtls_DELETEDRow)
            End Get
        End Property

        Public Event tblpurchasedtls_DELETEDRowChanging As tblpurchasedtls_DELETEDRowChangeEventHandler

        Public Event tblpurchasedtls_DELETEDRowChanged As tblpurchasedtls_DELETEDRowChangeEventHandler

        Public Event tblpurchasedtls_DELETEDRowDeleting As tblpurchasedtls_DELETEDRowChangeEventHandler

        Public Event tblpurchasedtls_DELETEDRowDeleted As tblpurchasedtls_DELETEDRowChangeEventHandler

        Public Overloads Sub Addtblpurchasedtls_DELETEDRow(ByVal row As tblpurchasedtls_DELETEDRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addtblpurchasedtls_DELETEDRow(ByVal Itemcode As Decimal, ByVal Qty As Decimal, ByVal Rate As Decimal, ByVal UOM As String, ByVal Amount As Decimal, ByVal purchaseid As Decimal) As tblpurchasedtls_DELETEDRow
            Dim rowtblpurchasedtls_DELETEDRow As tblpurchasedtls_DELETEDRow = CType(Me.NewRow,tblpurchasedtls_DELETEDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Itemcode, Qty, Rate, UOM, Amount, purchaseid}
            rowtblpurchasedtls_DELETEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpurchasedtls_DELETEDRow)
            Return rowtblpurchasedtls_DELETEDRow
        End Function

        Public Function FindBySID(ByVal SID As Decimal) As tblpurchasedtls_DELETEDRow
            Return CType(Me.Rows.Find(New Object() {SID}),tblpurchasedtls_DELETEDRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblpurchasedtls_DELETEDDataTable = CType(MyBase.Clone,tblpurchasedtls_DELETEDDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblpurchasedtls_DELETEDDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSID = MyBase.Columns("SID")
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnpurchaseid = MyBase.Columns("purchaseid")
        End Sub

        Private Sub InitClass()
            Me.columnSID = New DataColumn("SID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSID)
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New DataColumn("Rate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnUOM = New DataColumn("UOM", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnpurchaseid = New DataColumn("purchaseid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchaseid)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSID}, true))
            Me.columnSID.AutoIncrement = true
            Me.columnSID.AutoIncrementSeed = -1
            Me.columnSID.AutoIncrementStep = -1
            Me.columnSID.AllowDBNull = false
            Me.columnSID.ReadOnly = true
            Me.columnSID.Unique = true
            Me.columnUOM.MaxLength = 50
        End Sub

        Public Function Newtblpurchasedtls_DELETEDRow() As tblpurchasedtls_DELETEDRow
            Return CType(Me.NewRow,tblpurchasedtls_DELETEDRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblpurchasedtls_DELETEDRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblpurchasedtls_DELETEDRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblpurchasedtls_DELETEDRowChanged(Me, New tblpurchasedtls_DELETEDRowChangeEvent(CType(e.Row,tblpurchasedtls_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblpurchasedtls_DELETEDRowChanging(Me, New tblpurchasedtls_DELETEDRowChangeEvent(CType(e.Row,tblpurchasedtls_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblpurchasedtls_DELETEDRowDeleted(Me, New tblpurchasedtls_DELETEDRowChangeEvent(CType(e.Row,tblpurchasedtls_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblpurchasedtls_DELETEDRowDeleting(Me, New tblpurchasedtls_DELETEDRowChangeEvent(CType(e.Row,tblpurchasedtls_DELETEDRow), e.Action))
        End Sub

        Public Sub Removetblpurchasedtls_DELETEDRow(ByVal row As tblpurchasedtls_DELETEDRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblpurchasedtls_DELETEDDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblpurchasedtls_DELETEDRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblpurchasedtls_DELETEDRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblpurchasedtls_DELETEDRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblpurchasedtls_DELETEDRow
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
    Public Class tblpurchasemstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnPurchaseID As DataColumn

        Private columnPurchasedt As DataColumn

        Private columndocdt As DataColumn

        Private columnloccode As DataColumn

        Private columncompanycode As DataColumn

        Private columnFlag As DataColumn

        Private columnvendorId As DataColumn

        Private columnUserid As DataColumn

        Private columnRemark As DataColumn

        Private columnPaid As DataColumn

        Private columnBalance As DataColumn

        Private columnAmount As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblpurchasemst"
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

        Public ReadOnly Property docdtColumn() As DataColumn
            Get
                Return Me.columndocdt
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

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property vendorIdColumn() As DataColumn
            Get
                Return Me.columnvendorId
            End Get
        End Property

        Public ReadOnly Property UseridColumn() As DataColumn
            Get
                Return Me.columnUserid
            End Get
        End Property

        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpurchasemstRow
            Get
                Return CType(Me.Rows(index),tblpurchasemstRow)
            End Get
        End Property

        Public Event tblpurchasemstRowChanging As tblpurchasemstRowChangeEventHandler

        Public Event tblpurchasemstRowChanged As tblpurchasemstRowChangeEventHandler

        Public Event tblpurchasemstRowDeleting As tblpurchasemstRowChangeEventHandler

        Public Event tblpurchasemstRowDeleted As tblpurchasemstRowChangeEventHandler

        Public Overloads Sub AddtblpurchasemstRow(ByVal row As tblpurchasemstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblpurchasemstRow(ByVal Purchasedt As Date, ByVal docdt As Date, ByVal loccode As Decimal, ByVal companycode As Decimal, ByVal Flag As Decimal, ByVal vendorId As Decimal, ByVal Userid As Decimal, ByVal Remark As String, ByVal Paid As Decimal, ByVal Balance As Decimal, ByVal Amount As Decimal) As tblpurchasemstRow
            Dim rowtblpurchasemstRow As tblpurchasemstRow = CType(Me.NewRow,tblpurchasemstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Purchasedt, docdt, loccode, companycode, Flag, vendorId, Userid, Remark, Paid, Balance, Amount}
            rowtblpurchasemstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpurchasemstRow)
            Return rowtblpurchasemstRow
        End Function

        Public Function FindByPurchaseID(ByVal PurchaseID As Decimal) As tblpurchasemstRow
            Return CType(Me.Rows.Find(New Object() {PurchaseID}),tblpurchasemstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblpurchasemstDataTable = CType(MyBase.Clone,tblpurchasemstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblpurchasemstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPurchaseID = MyBase.Columns("PurchaseID")
            Me.columnPurchasedt = MyBase.Columns("Purchasedt")
            Me.columndocdt = MyBase.Columns("docdt")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columncompanycode = MyBase.Columns("companycode")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnvendorId = MyBase.Columns("vendorId")
            Me.columnUserid = MyBase.Columns("Userid")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnAmount = MyBase.Columns("Amount")
        End Sub

        Private Sub InitClass()
            Me.columnPurchaseID = New DataColumn("PurchaseID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseID)
            Me.columnPurchasedt = New DataColumn("Purchasedt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasedt)
            Me.columndocdt = New DataColumn("docdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columndocdt)
            Me.columnloccode = New DataColumn("loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columncompanycode = New DataColumn("companycode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnvendorId = New DataColumn("vendorId", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnvendorId)
            Me.columnUserid = New DataColumn("Userid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUserid)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnPaid = New DataColumn("Paid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnBalance = New DataColumn("Balance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPurchaseID}, true))
            Me.columnPurchaseID.AutoIncrement = true
            Me.columnPurchaseID.AutoIncrementSeed = -1
            Me.columnPurchaseID.AutoIncrementStep = -1
            Me.columnPurchaseID.AllowDBNull = false
            Me.columnPurchaseID.ReadOnly = true
            Me.columnPurchaseID.Unique = true
            Me.columnRemark.MaxLength = 100
        End Sub

        Public Function NewtblpurchasemstRow() As tblpurchasemstRow
            Return CType(Me.NewRow,tblpurchasemstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblpurchasemstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblpurchasemstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblpurchasemstRowChanged(Me, New tblpurchasemstRowChangeEvent(CType(e.Row,tblpurchasemstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblpurchasemstRowChanging(Me, New tblpurchasemstRowChangeEvent(CType(e.Row,tblpurchasemstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblpurchasemstRowDeleted(Me, New tblpurchasemstRowChangeEvent(CType(e.Row,tblpurchasemstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblpurchasemstRowDeleting(Me, New tblpurchasemstRowChangeEvent(CType(e.Row,tblpurchasemstRow), e.Action))
        End Sub

        Public Sub RemovetblpurchasemstRow(ByVal row As tblpurchasemstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblpurchasemstDataTable")
        End Function
    End Class

    Partial Public Class tblpurchasemstRow
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'tblpurchasemst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst.AmountColumn) = value
            End Set
        End Property

        Public Function IsPurchasedtNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.PurchasedtColumn)
        End Function

        Public Sub SetPurchasedtNull()
            Me(Me.tabletblpurchasemst.PurchasedtColumn) = Convert.DBNull
        End Sub

        Public Function IsdocdtNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.docdtColumn)
        End Function

        Public Sub SetdocdtNull()
            Me(Me.tabletblpurchasemst.docdtColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tabletblpurchasemst.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tabletblpurchasemst.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tabletblpurchasemst.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsvendorIdNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.vendorIdColumn)
        End Function

        Public Sub SetvendorIdNull()
            Me(Me.tabletblpurchasemst.vendorIdColumn) = Convert.DBNull
        End Sub

        Public Function IsUseridNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.UseridColumn)
        End Function

        Public Sub SetUseridNull()
            Me(Me.tabletblpurchasemst.UseridColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tabletblpurchasemst.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.PaidColumn)
        End Function

        Public Sub SetPaidNull()
            Me(Me.tabletblpurchasemst.PaidColumn) = Convert.DBNull
        End Sub

        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.BalanceColumn)
        End Function

        Public Sub SetBalanceNull()
            Me(Me.tabletblpurchasemst.BalanceColumn) = Convert.DBNull
        End Sub

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tabletblpurchasemst.AmountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblpurchasemstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblpurchasemstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblpurchasemstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblpurchasemstRow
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
