Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblpurchasemst_DELETEDDataTable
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
            Me.TableName = "tblpurchasemst_DELETED"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblpurchasemst_DELETEDRow
            Get
                Return CType(Me.Rows(index),tblpurchasemst_DELETEDRow)
            End Get
        End Property

        Public Event tblpurchasemst_DELETEDRowChanging As tblpurchasemst_DELETEDRowChangeEventHandler

        Public Event tblpurchasemst_DELETEDRowChanged As tblpurchasemst_DELETEDRowChangeEventHandler

        Public Event tblpurchasemst_DELETEDRowDeleting As tblpurchasemst_DELETEDRowChangeEventHandler

        Public Event tblpurchasemst_DELETEDRowDeleted As tblpurchasemst_DELETEDRowChangeEventHandler

        Public Overloads Sub Addtblpurchasemst_DELETEDRow(ByVal row As tblpurchasemst_DELETEDRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addtblpurchasemst_DELETEDRow(ByVal PurchaseID As Decimal, ByVal Purchasedt As Date, ByVal docdt As Date, ByVal loccode As Decimal, ByVal companycode As Decimal, ByVal Flag As Decimal, ByVal vendorId As Decimal, ByVal Userid As Decimal, ByVal Remark As String, ByVal Paid As Decimal, ByVal Balance As Decimal, ByVal Amount As Decimal) As tblpurchasemst_DELETEDRow
            Dim rowtblpurchasemst_DELETEDRow As tblpurchasemst_DELETEDRow = CType(Me.NewRow,tblpurchasemst_DELETEDRow)
            Dim columnValuesArray() As Object = New Object() {PurchaseID, Purchasedt, docdt, loccode, companycode, Flag, vendorId, Userid, Remark, Paid, Balance, Amount}
            rowtblpurchasemst_DELETEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblpurchasemst_DELETEDRow)
            Return rowtblpurchasemst_DELETEDRow
        End Function

        Public Function FindByPurchaseID(ByVal PurchaseID As Decimal) As tblpurchasemst_DELETEDRow
            Return CType(Me.Rows.Find(New Object() {PurchaseID}),tblpurchasemst_DELETEDRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblpurchasemst_DELETEDDataTable = CType(MyBase.Clone,tblpurchasemst_DELETEDDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblpurchasemst_DELETEDDataTable()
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
            Me.columnPurchaseID.AllowDBNull = false
            Me.columnPurchaseID.Unique = true
            Me.columnRemark.MaxLength = 100
        End Sub

        Public Function Newtblpurchasemst_DELETEDRow() As tblpurchasemst_DELETEDRow
            Return CType(Me.NewRow,tblpurchasemst_DELETEDRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblpurchasemst_DELETEDRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblpurchasemst_DELETEDRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblpurchasemst_DELETEDRowChanged(Me, New tblpurchasemst_DELETEDRowChangeEvent(CType(e.Row,tblpurchasemst_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblpurchasemst_DELETEDRowChanging(Me, New tblpurchasemst_DELETEDRowChangeEvent(CType(e.Row,tblpurchasemst_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblpurchasemst_DELETEDRowDeleted(Me, New tblpurchasemst_DELETEDRowChangeEvent(CType(e.Row,tblpurchasemst_DELETEDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblpurchasemst_DELETEDRowDeleting(Me, New tblpurchasemst_DELETEDRowChangeEvent(CType(e.Row,tblpurchasemst_DELETEDRow), e.Action))
        End Sub

        Public Sub Removetblpurchasemst_DELETEDRow(ByVal row As tblpurchasemst_DELETEDRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblpurchasemst_DELETEDDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblpurchasemst_DELETEDRow
        Inherits DataRow

        Private tabletblpurchasemst_DELETED As tblpurchasemst_DELETEDDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblpurchasemst_DELETED = CType(Me.Table,tblpurchasemst_DELETEDDataTable)
        End Sub

        Public Property PurchaseID() As Decimal
            Get
                Return CType(Me(Me.tabletblpurchasemst_DELETED.PurchaseIDColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.PurchaseIDColumn) = value
            End Set
        End Property

        Public Property Purchasedt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.PurchasedtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Purchasedt' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.PurchasedtColumn) = value
            End Set
        End Property

        Public Property docdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.docdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'docdt' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.docdtColumn) = value
            End Set
        End Property

        Public Property loccode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.loccodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.loccodeColumn) = value
            End Set
        End Property

        Public Property companycode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.companycodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.companycodeColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.FlagColumn) = value
            End Set
        End Property

        Public Property vendorId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.vendorIdColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'vendorId' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.vendorIdColumn) = value
            End Set
        End Property

        Public Property Userid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.UseridColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Userid' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.UseridColumn) = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.RemarkColumn) = value
            End Set
        End Property

        Public Property Paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.PaidColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Paid' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.PaidColumn) = value
            End Set
        End Property

        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.BalanceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Balance' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.BalanceColumn) = value
            End Set
        End Property

        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblpurchasemst_DELETED.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'tblpurchasemst_DELETED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpurchasemst_DELETED.AmountColumn) = value
            End Set
        End Property

        Public Function IsPurchasedtNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.PurchasedtColumn)
        End Function

        Public Sub SetPurchasedtNull()
            Me(Me.tabletblpurchasemst_DELETED.PurchasedtColumn) = Convert.DBNull
        End Sub

        Public Function IsdocdtNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.docdtColumn)
        End Function

        Public Sub SetdocdtNull()
            Me(Me.tabletblpurchasemst_DELETED.docdtColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tabletblpurchasemst_DELETED.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tabletblpurchasemst_DELETED.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tabletblpurchasemst_DELETED.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsvendorIdNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.vendorIdColumn)
        End Function

        Public Sub SetvendorIdNull()
            Me(Me.tabletblpurchasemst_DELETED.vendorIdColumn) = Convert.DBNull
        End Sub

        Public Function IsUseridNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.UseridColumn)
        End Function

        Public Sub SetUseridNull()
            Me(Me.tabletblpurchasemst_DELETED.UseridColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tabletblpurchasemst_DELETED.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.PaidColumn)
        End Function

        Public Sub SetPaidNull()
            Me(Me.tabletblpurchasemst_DELETED.PaidColumn) = Convert.DBNull
        End Sub

        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.BalanceColumn)
        End Function

        Public Sub SetBalanceNull()
            Me(Me.tabletblpurchasemst_DELETED.BalanceColumn) = Convert.DBNull
        End Sub

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblpurchasemst_DELETED.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tabletblpurchasemst_DELETED.AmountColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblpurchasemst_DELETEDRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblpurchasemst_DELETEDRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblpurchasemst_DELETEDRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblpurchasemst_DELETEDRow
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
    Public Class tblseedmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnDoctype As DataColumn

        Private columnLastNO As DataColumn

        Private columnSno As DataColumn

        Private columnFlag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblseedmst"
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

        Public ReadOnly Property DoctypeColumn() As DataColumn
            Get
                Return Me.columnDoctype
            End Get
        End Property

        Public ReadOnly Property LastNOColumn() As DataColumn
            Get
                Return Me.columnLastNO
            End Get
        End Property

        Public ReadOnly Property SnoColumn() As DataColumn
            Get
                Return Me.columnSno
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblseedmstRow
            Get
                Return CType(Me.Rows(index),tblseedmstRow)
            End Get
        End Property

        Public Event tblseedmstRowChanging As tblseedmstRowChangeEventHandler

        Public Event tblseedmstRowChanged As tblseedmstRowChangeEventHandler

        Public Event tblseedmstRowDeleting As tblseedmstRowChangeEventHandler

        Public Event tblseedmstRowDeleted As tblseedmstRowChangeEventHandler

        Public Overloads Sub AddtblseedmstRow(ByVal row As tblseedmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblseedmstRow(ByVal Doctype As String, ByVal LastNO As Decimal, ByVal Flag As Decimal) As tblseedmstRow
            Dim rowtblseedmstRow As tblseedmstRow = CType(Me.NewRow,tblseedmstRow)
            Dim columnValuesArray() As Object = New Object() {Doctype, LastNO, Nothing, Flag}
            rowtblseedmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblseedmstRow)
            Return rowtblseedmstRow
        End Function

        Public Function FindBySno(ByVal Sno As Decimal) As tblseedmstRow
            Return CType(Me.Rows.Find(New Object() {Sno}),tblseedmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblseedmstDataTable = CType(MyBase.Clone,tblseedmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblseedmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDoctype = MyBase.Columns("Doctype")
            Me.columnLastNO = MyBase.Columns("LastNO")
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columnDoctype = New DataColumn("Doctype", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctype)
            Me.columnLastNO = New DataColumn("LastNO", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLastNO)
            Me.columnSno = New DataColumn("Sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSno}, true))
            Me.columnDoctype.MaxLength = 50
            Me.columnSno.AutoIncrement = true
            Me.columnSno.AutoIncrementSeed = -1
            Me.columnSno.AutoIncrementStep = -1
            Me.columnSno.AllowDBNull = false
            Me.columnSno.ReadOnly = true
            Me.columnSno.Unique = true
        End Sub

        Public Function NewtblseedmstRow() As tblseedmstRow
            Return CType(Me.NewRow,tblseedmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblseedmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblseedmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblseedmstRowChanged(Me, New tblseedmstRowChangeEvent(CType(e.Row,tblseedmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblseedmstRowChanging(Me, New tblseedmstRowChangeEvent(CType(e.Row,tblseedmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblseedmstRowDeleted(Me, New tblseedmstRowChangeEvent(CType(e.Row,tblseedmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblseedmstRowDeleting(Me, New tblseedmstRowChangeEvent(CType(e.Row,tblseedmstRow), e.Action))
        End Sub

        Public Sub RemovetblseedmstRow(ByVal row As tblseedmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblseedmstDataTable")
        End Function
    End Class

    Partial Public Class tblseedmstRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblseedmst = CType(Me.Table,tblseedmstDataTable)
        End Sub

        Public Property Doctype() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblseedmst.DoctypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Doctype' in table 'tblseedmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblseedmst.DoctypeColumn) = value
            End Set
        End Property

        Public Property LastNO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblseedmst.LastNOColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastNO' in table 'tblseedmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblseedmst.LastNOColumn) = value
            End Set
        End Property

        Public Property Sno() As Decimal
            Get
                Return CType(Me(Me.tabletblseedmst.SnoColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblseedmst.SnoColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblseedmst.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'tblseedmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblseedmst.FlagColumn) = value
            End Set
        End Property

        Public Function IsDoctypeNull() As Boolean
            Return Me.IsNull(Me.tabletblseedmst.DoctypeColumn)
        End Function

        Public Sub SetDoctypeNull()
            Me(Me.tabletblseedmst.DoctypeColumn) = Convert.DBNull
        End Sub

        Public Function IsLastNONull() As Boolean
            Return Me.IsNull(Me.tabletblseedmst.LastNOColumn)
        End Function

        Public Sub SetLastNONull()
            Me(Me.tabletblseedmst.LastNOColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblseedmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblseedmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblseedmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblseedmstRow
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
    Public Class tblstockitemmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnItemcode As DataColumn

        Private columnItemname As DataColumn

        Private columnFlag As DataColumn

        Private columnMininvlevel As DataColumn

        Private columnUOM As DataColumn

        Private columnitemcategory As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblstockitemmst"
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

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property MininvlevelColumn() As DataColumn
            Get
                Return Me.columnMininvlevel
            End Get
        End Property

        Public ReadOnly Property UOMColumn() As DataColumn
            Get
                Return Me.columnUOM
            End Get
        End Property

        Public ReadOnly Property itemcategoryColumn() As DataColumn
            Get
                Return Me.columnitemcategory
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblstockitemmstRow
            Get
                Return CType(Me.Rows(index),tblstockitemmstRow)
            End Get
        End Property

        Public Event tblstockitemmstRowChanging As tblstockitemmstRowChangeEventHandler

        Public Event tblstockitemmstRowChanged As tblstockitemmstRowChangeEventHandler

        Public Event tblstockitemmstRowDeleting As tblstockitemmstRowChangeEventHandler

        Public Event tblstockitemmstRowDeleted As tblstockitemmstRowChangeEventHandler

        Public Overloads Sub AddtblstockitemmstRow(ByVal row As tblstockitemmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblstockitemmstRow(ByVal Itemname As String, ByVal Flag As Decimal, ByVal Mininvlevel As Decimal, ByVal UOM As String, ByVal itemcategory As String) As tblstockitemmstRow
            Dim rowtblstockitemmstRow As tblstockitemmstRow = CType(Me.NewRow,tblstockitemmstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Itemname, Flag, Mininvlevel, UOM, itemcategory}
            rowtblstockitemmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblstockitemmstRow)
            Return rowtblstockitemmstRow
        End Function

        Public Function FindByItemcode(ByVal Itemcode As Decimal) As tblstockitemmstRow
            Return CType(Me.Rows.Find(New Object() {Itemcode}),tblstockitemmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblstockitemmstDataTable = CType(MyBase.Clone,tblstockitemmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblstockitemmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnItemname = MyBase.Columns("Itemname")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnMininvlevel = MyBase.Columns("Mininvlevel")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnitemcategory = MyBase.Columns("itemcategory")
        End Sub

        Private Sub InitClass()
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnItemname = New DataColumn("Itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemname)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnMininvlevel = New DataColumn("Mininvlevel", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMininvlevel)
            Me.columnUOM = New DataColumn("UOM", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnitemcategory = New DataColumn("itemcategory", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcategory)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnItemcode}, true))
            Me.columnItemcode.AutoIncrement = true
            Me.columnItemcode.AutoIncrementSeed = -1
            Me.columnItemcode.AutoIncrementStep = -1
            Me.columnItemcode.AllowDBNull = false
            Me.columnItemcode.ReadOnly = true
            Me.columnItemcode.Unique = true
            Me.columnItemname.MaxLength = 100
            Me.columnUOM.MaxLength = 50
            Me.columnitemcategory.MaxLength = 50
        End Sub

        Public Function NewtblstockitemmstRow() As tblstockitemmstRow
            Return CType(Me.NewRow,tblstockitemmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblstockitemmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblstockitemmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblstockitemmstRowChanged(Me, New tblstockitemmstRowChangeEvent(CType(e.Row,tblstockitemmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblstockitemmstRowChanging(Me, New tblstockitemmstRowChangeEvent(CType(e.Row,tblstockitemmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblstockitemmstRowDeleted(Me, New tblstockitemmstRowChangeEvent(CType(e.Row,tblstockitemmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblstockitemmstRowDeleting(Me, New tblstockitemmstRowChangeEvent(CType(e.Row,tblstockitemmstRow), e.Action))
        End Sub

        Public Sub RemovetblstockitemmstRow(ByVal row As tblstockitemmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblstockitemmstDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblstockitemmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblstockitemmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblstockitemmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblstockitemmstRow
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
    Partial Public Class tblstockledgerDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblstockledger"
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

        Public ReadOnly Property ItemcodeColumn() As DataColumn
            Get
                Return Me.columnItemcode
            End Get
        End Property

        Public ReadOnly Property qtyinColumn() As DataColumn
            Get
                Return Me.columnqtyin
            End Get
        End Property

        Public ReadOnly Property QtyOutColumn() As DataColumn
            Get
                Return Me.columnQtyOut
            End Get
        End Property

        Public ReadOnly Property flagColumn() As DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property

        Public ReadOnly Property SIDColumn() As DataColumn
            Get
                Return Me.columnSID
            End Get
        End Property

        Public ReadOnly Property CompanycodeColumn() As DataColumn
            Get
                Return Me.columnCompanycode
            End Get
        End Property

        Public ReadOnly Property LoccodeColumn() As DataColumn
            Get
                Return Me.columnLoccode
            End Get
        End Property

        Public ReadOnly Property DocrefNoColumn() As DataColumn
            Get
                Return Me.columnDocrefNo
            End Get
        End Property

        Public ReadOnly Property DocRefTypeColumn() As DataColumn
            Get
                Return Me.columnDocRefType
            End Get
        End Property

        Public ReadOnly Property DocTypeColumn() As DataColumn
            Get
                Return Me.columnDocType
            End Get
        End Property

        Public ReadOnly Property DOCDTColumn() As DataColumn
            Get
                Return Me.columnDOCDT
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblstockledgerRow
            Get
                Return CType(Me.Rows(index),tblstockledgerRow)
            End Get
        End Property

        Public Event tblstockledgerRowChanging As tblstockledgerRowChangeEventHandler

        Public Event tblstockledgerRowChanged As tblstockledgerRowChangeEventHandler

        Public Event tblstockledgerRowDeleting As tblstockledgerRowChangeEventHandler

        Public Event tblstockledgerRowDeleted As tblstockledgerRowChangeEventHandler

        Public Overloads Sub AddtblstockledgerRow(ByVal row As tblstockledgerRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblstockledgerRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblstockledgerRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblstockledgerRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblstockledgerRow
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

    Partial Public Class TBLSUPPLIERMSTDataTable
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLSUPPLIERMSTRowDeleting(Me, New TBLSUPPLIERMSTRowChangeEvent(CType(e.Row,TBLSUPPLIERMSTRow), e.Action))
        End Sub

        Public Sub RemoveTBLSUPPLIERMSTRow(ByVal row As TBLSUPPLIERMSTRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TBLSUPPLIERMSTDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLSUPPLIERMSTRowChangeEvent
        Inherits EventArgs

        Private eventRow As TBLSUPPLIERMSTRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TBLSUPPLIERMSTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TBLSUPPLIERMSTRow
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
    Public Class TbltaxmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnTaxDesc As DataColumn

        Private columnTaxRate As DataColumn

        Private columnTaxCode As DataColumn

        Private columnFlag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tbltaxmst"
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

        Public ReadOnly Property TaxDescColumn() As DataColumn
            Get
                Return Me.columnTaxDesc
            End Get
        End Property

        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TbltaxmstRow
            Get
                Return CType(Me.Rows(index),TbltaxmstRow)
            End Get
        End Property

        Public Event TbltaxmstRowChanging As TbltaxmstRowChangeEventHandler

        Public Event TbltaxmstRowChanged As TbltaxmstRowChangeEventHandler

        Public Event TbltaxmstRowDeleting As TbltaxmstRowChangeEventHandler

        Public Event TbltaxmstRowDeleted As TbltaxmstRowChangeEventHandler

        Public Overloads Sub AddTbltaxmstRow(ByVal row As TbltaxmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTbltaxmstRow(ByVal TaxDesc As String, ByVal TaxRate As Decimal, ByVal Flag As Decimal) As TbltaxmstRow
            Dim rowTbltaxmstRow As TbltaxmstRow = CType(Me.NewRow,TbltaxmstRow)
            Dim columnValuesArray() As Object = New Object() {TaxDesc, TaxRate, Nothing, Flag}
            rowTbltaxmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTbltaxmstRow)
            Return rowTbltaxmstRow
        End Function

        Public Function FindByTaxCode(ByVal TaxCode As Decimal) As TbltaxmstRow
            Return CType(Me.Rows.Find(New Object() {TaxCode}),TbltaxmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As TbltaxmstDataTable = CType(MyBase.Clone,TbltaxmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New TbltaxmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTaxDesc = MyBase.Columns("TaxDesc")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub

        Private Sub InitClass()
            Me.columnTaxDesc = New DataColumn("TaxDesc", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDesc)
            Me.columnTaxRate = New DataColumn("TaxRate", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxCode = New DataColumn("TaxCode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTaxCode}, true))
            Me.columnTaxDesc.MaxLength = 100
            Me.columnTaxCode.AutoIncrement = true
            Me.columnTaxCode.AutoIncrementSeed = -1
            Me.columnTaxCode.AutoIncrementStep = -1
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.ReadOnly = true
            Me.columnTaxCode.Unique = true
        End Sub

        Public Function NewTbltaxmstRow() As TbltaxmstRow
            Return CType(Me.NewRow,TbltaxmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TbltaxmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TbltaxmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TbltaxmstRowChanged(Me, New TbltaxmstRowChangeEvent(CType(e.Row,TbltaxmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TbltaxmstRowChanging(Me, New TbltaxmstRowChangeEvent(CType(e.Row,TbltaxmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TbltaxmstRowDeleted(Me, New TbltaxmstRowChangeEvent(CType(e.Row,TbltaxmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TbltaxmstRowDeleting(Me, New TbltaxmstRowChangeEvent(CType(e.Row,TbltaxmstRow), e.Action))
        End Sub

        Public Sub RemoveTbltaxmstRow(ByVal row As TbltaxmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TbltaxmstDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TbltaxmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As TbltaxmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TbltaxmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TbltaxmstRow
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
    Partial Public Class TBLUSERMSTDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLUSERMST"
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

        Public ReadOnly Property USERIDColumn() As DataColumn
            Get
                Return Me.columnUSERID
            End Get
        End Property

        Public ReadOnly Property USERNAMEColumn() As DataColumn
            Get
                Return Me.columnUSERNAME
            End Get
        End Property

        Public ReadOnly Property companycodeColumn() As DataColumn
            Get
                Return Me.columncompanycode
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLUSERMSTRowChangeEvent
        Inherits EventArgs

        Private eventRow As TBLUSERMSTRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TBLUSERMSTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TBLUSERMSTRow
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

    Partial Public Class tblvendormstDataTable
        Private Sub InitClass()
            Me.columnvendorID = New DataColumn("vendorID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnvendorID)
            Me.columnvendorname = New DataColumn("vendorname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnvendorname)
            Me.columnAddress = New DataColumn("Address", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnloccode = New DataColumn("loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columncompanycode = New DataColumn("companycode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnvendorID}, true))
            Me.columnvendorID.AutoIncrement = true
            Me.columnvendorID.AutoIncrementSeed = -1
            Me.columnvendorID.AutoIncrementStep = -1
            Me.columnvendorID.AllowDBNull = false
            Me.columnvendorID.ReadOnly = true
            Me.columnvendorID.Unique = true
            Me.columnvendorname.MaxLength = 100
            Me.columnAddress.MaxLength = 255
        End Sub

        Public Function NewtblvendormstRow() As tblvendormstRow
            Return CType(Me.NewRow,tblvendormstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblvendormstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblvendormstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblvendormstRowChanged(Me, New tblvendormstRowChangeEvent(CType(e.Row,tblvendormstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblvendormstRowChanging(Me, New tblvendormstRowChangeEvent(CType(e.Row,tblvendormstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblvendormstRowDeleted(Me, New tblvendormstRowChangeEvent(CType(e.Row,tblvendormstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblvendormstRowDeleting(Me, New tblvendormstRowChangeEvent(CType(e.Row,tblvendormstRow), e.Action))
        End Sub

        Public Sub RemovetblvendormstRow(ByVal row As tblvendormstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblvendormstDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblvendormstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblvendormstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblvendormstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblvendormstRow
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
