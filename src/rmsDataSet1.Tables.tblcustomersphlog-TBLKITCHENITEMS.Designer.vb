Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblcustomersphlogDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSno As DataColumn

        Private columnCustomerID As DataColumn

        Private columnPhoneNumber As DataColumn

        Private columnlogdt As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblcustomersphlog"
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

        Public ReadOnly Property CustomerIDColumn() As DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property

        Public ReadOnly Property PhoneNumberColumn() As DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property

        Public ReadOnly Property logdtColumn() As DataColumn
            Get
                Return Me.columnlogdt
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblcustomersphlogRow
            Get
                Return CType(Me.Rows(index),tblcustomersphlogRow)
            End Get
        End Property

        Public Event tblcustomersphlogRowChanging As tblcustomersphlogRowChangeEventHandler

        Public Event tblcustomersphlogRowChanged As tblcustomersphlogRowChangeEventHandler

        Public Event tblcustomersphlogRowDeleting As tblcustomersphlogRowChangeEventHandler

        Public Event tblcustomersphlogRowDeleted As tblcustomersphlogRowChangeEventHandler

        Public Overloads Sub AddtblcustomersphlogRow(ByVal row As tblcustomersphlogRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblcustomersphlogRow(ByVal CustomerID As Decimal, ByVal PhoneNumber As String, ByVal logdt As Date) As tblcustomersphlogRow
            Dim rowtblcustomersphlogRow As tblcustomersphlogRow = CType(Me.NewRow,tblcustomersphlogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerID, PhoneNumber, logdt}
            rowtblcustomersphlogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblcustomersphlogRow)
            Return rowtblcustomersphlogRow
        End Function

        Public Function FindBySno(ByVal Sno As Decimal) As tblcustomersphlogRow
            Return CType(Me.Rows.Find(New Object() {Sno}),tblcustomersphlogRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblcustomersphlogDataTable = CType(MyBase.Clone,tblcustomersphlogDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblcustomersphlogDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnlogdt = MyBase.Columns("logdt")
        End Sub

        Private Sub InitClass()
            Me.columnSno = New DataColumn("Sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnCustomerID = New DataColumn("CustomerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnPhoneNumber = New DataColumn("PhoneNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnlogdt = New DataColumn("logdt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnlogdt)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSno}, true))
            Me.columnSno.AutoIncrement = true
            Me.columnSno.AutoIncrementSeed = -1
            Me.columnSno.AutoIncrementStep = -1
            Me.columnSno.AllowDBNull = false
            Me.columnSno.ReadOnly = true
            Me.columnSno.Unique = true
            Me.columnPhoneNumber.MaxLength = 50
        End Sub

        Public Function NewtblcustomersphlogRow() As tblcustomersphlogRow
            Return CType(Me.NewRow,tblcustomersphlogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblcustomersphlogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblcustomersphlogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblcustomersphlogRowChanged(Me, New tblcustomersphlogRowChangeEvent(CType(e.Row,tblcustomersphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblcustomersphlogRowChanging(Me, New tblcustomersphlogRowChangeEvent(CType(e.Row,tblcustomersphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblcustomersphlogRowDeleted(Me, New tblcustomersphlogRowChangeEvent(CType(e.Row,tblcustomersphlogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblcustomersphlogRowDeleting(Me, New tblcustomersphlogRowChangeEvent(CType(e.Row,tblcustomersphlogRow), e.Action))
        End Sub

        Public Sub RemovetblcustomersphlogRow(ByVal row As tblcustomersphlogRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblcustomersphlogDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblcustomersphlogRow
        Inherits DataRow

        Private tabletblcustomersphlog As tblcustomersphlogDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblcustomersphlog = CType(Me.Table,tblcustomersphlogDataTable)
        End Sub

        Public Property Sno() As Decimal
            Get
                Return CType(Me(Me.tabletblcustomersphlog.SnoColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblcustomersphlog.SnoColumn) = value
            End Set
        End Property

        Public Property CustomerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomersphlog.CustomerIDColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerID' in table 'tblcustomersphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomersphlog.CustomerIDColumn) = value
            End Set
        End Property

        Public Property PhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomersphlog.PhoneNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PhoneNumber' in table 'tblcustomersphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomersphlog.PhoneNumberColumn) = value
            End Set
        End Property

        Public Property logdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblcustomersphlog.logdtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'logdt' in table 'tblcustomersphlog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblcustomersphlog.logdtColumn) = value
            End Set
        End Property

        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomersphlog.CustomerIDColumn)
        End Function

        Public Sub SetCustomerIDNull()
            Me(Me.tabletblcustomersphlog.CustomerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsPhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomersphlog.PhoneNumberColumn)
        End Function

        Public Sub SetPhoneNumberNull()
            Me(Me.tabletblcustomersphlog.PhoneNumberColumn) = Convert.DBNull
        End Sub

        Public Function IslogdtNull() As Boolean
            Return Me.IsNull(Me.tabletblcustomersphlog.logdtColumn)
        End Function

        Public Sub SetlogdtNull()
            Me(Me.tabletblcustomersphlog.logdtColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblcustomersphlogRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblcustomersphlogRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblcustomersphlogRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblcustomersphlogRow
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
    Public Class TBLDELLOGDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnSno As DataColumn

        Private columnOrderNo As DataColumn

        Private columnDeldt As DataColumn

        Private columnDeletedBy As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TBLDELLOG"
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

        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property

        Public ReadOnly Property DeldtColumn() As DataColumn
            Get
                Return Me.columnDeldt
            End Get
        End Property

        Public ReadOnly Property DeletedByColumn() As DataColumn
            Get
                Return Me.columnDeletedBy
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLDELLOGRow
            Get
                Return CType(Me.Rows(index),TBLDELLOGRow)
            End Get
        End Property

        Public Event TBLDELLOGRowChanging As TBLDELLOGRowChangeEventHandler

        Public Event TBLDELLOGRowChanged As TBLDELLOGRowChangeEventHandler

        Public Event TBLDELLOGRowDeleting As TBLDELLOGRowChangeEventHandler

        Public Event TBLDELLOGRowDeleted As TBLDELLOGRowChangeEventHandler

        Public Overloads Sub AddTBLDELLOGRow(ByVal row As TBLDELLOGRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTBLDELLOGRow(ByVal OrderNo As Decimal, ByVal Deldt As Date, ByVal DeletedBy As Decimal) As TBLDELLOGRow
            Dim rowTBLDELLOGRow As TBLDELLOGRow = CType(Me.NewRow,TBLDELLOGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OrderNo, Deldt, DeletedBy}
            rowTBLDELLOGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLDELLOGRow)
            Return rowTBLDELLOGRow
        End Function

        Public Function FindBySno(ByVal Sno As Decimal) As TBLDELLOGRow
            Return CType(Me.Rows.Find(New Object() {Sno}),TBLDELLOGRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As TBLDELLOGDataTable = CType(MyBase.Clone,TBLDELLOGDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New TBLDELLOGDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnDeldt = MyBase.Columns("Deldt")
            Me.columnDeletedBy = MyBase.Columns("DeletedBy")
        End Sub

        Private Sub InitClass()
            Me.columnSno = New DataColumn("Sno", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnOrderNo = New DataColumn("OrderNo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnDeldt = New DataColumn("Deldt", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDeldt)
            Me.columnDeletedBy = New DataColumn("DeletedBy", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDeletedBy)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnSno}, true))
            Me.columnSno.AutoIncrement = true
            Me.columnSno.AutoIncrementSeed = -1
            Me.columnSno.AutoIncrementStep = -1
            Me.columnSno.AllowDBNull = false
            Me.columnSno.ReadOnly = true
            Me.columnSno.Unique = true
        End Sub

        Public Function NewTBLDELLOGRow() As TBLDELLOGRow
            Return CType(Me.NewRow,TBLDELLOGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TBLDELLOGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TBLDELLOGRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLDELLOGRowChanged(Me, New TBLDELLOGRowChangeEvent(CType(e.Row,TBLDELLOGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLDELLOGRowChanging(Me, New TBLDELLOGRowChangeEvent(CType(e.Row,TBLDELLOGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLDELLOGRowDeleted(Me, New TBLDELLOGRowChangeEvent(CType(e.Row,TBLDELLOGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLDELLOGRowDeleting(Me, New TBLDELLOGRowChangeEvent(CType(e.Row,TBLDELLOGRow), e.Action))
        End Sub

        Public Sub RemoveTBLDELLOGRow(ByVal row As TBLDELLOGRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TBLDELLOGDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLDELLOGRow
        Inherits DataRow

        Private tableTBLDELLOG As TBLDELLOGDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDELLOG = CType(Me.Table,TBLDELLOGDataTable)
        End Sub

        Public Property Sno() As Decimal
            Get
                Return CType(Me(Me.tableTBLDELLOG.SnoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTBLDELLOG.SnoColumn) = value
            End Set
        End Property

        Public Property OrderNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTBLDELLOG.OrderNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OrderNo' in table 'TBLDELLOG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDELLOG.OrderNoColumn) = value
            End Set
        End Property

        Public Property Deldt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLDELLOG.DeldtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Deldt' in table 'TBLDELLOG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDELLOG.DeldtColumn) = value
            End Set
        End Property

        Public Property DeletedBy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTBLDELLOG.DeletedByColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DeletedBy' in table 'TBLDELLOG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDELLOG.DeletedByColumn) = value
            End Set
        End Property

        Public Function IsOrderNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDELLOG.OrderNoColumn)
        End Function

        Public Sub SetOrderNoNull()
            Me(Me.tableTBLDELLOG.OrderNoColumn) = Convert.DBNull
        End Sub

        Public Function IsDeldtNull() As Boolean
            Return Me.IsNull(Me.tableTBLDELLOG.DeldtColumn)
        End Function

        Public Sub SetDeldtNull()
            Me(Me.tableTBLDELLOG.DeldtColumn) = Convert.DBNull
        End Sub

        Public Function IsDeletedByNull() As Boolean
            Return Me.IsNull(Me.tableTBLDELLOG.DeletedByColumn)
        End Function

        Public Sub SetDeletedByNull()
            Me(Me.tableTBLDELLOG.DeletedByColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLDELLOGRowChangeEvent
        Inherits EventArgs

        Private eventRow As TBLDELLOGRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TBLDELLOGRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TBLDELLOGRow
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
    Public Class tblflagmstDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnFlagID As DataColumn

        Private columnFlagName As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblflagmst"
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

        Public ReadOnly Property FlagIDColumn() As DataColumn
            Get
                Return Me.columnFlagID
            End Get
        End Property

        Public ReadOnly Property FlagNameColumn() As DataColumn
            Get
                Return Me.columnFlagName
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblflagmstRow
            Get
                Return CType(Me.Rows(index),tblflagmstRow)
            End Get
        End Property

        Public Event tblflagmstRowChanging As tblflagmstRowChangeEventHandler

        Public Event tblflagmstRowChanged As tblflagmstRowChangeEventHandler

        Public Event tblflagmstRowDeleting As tblflagmstRowChangeEventHandler

        Public Event tblflagmstRowDeleted As tblflagmstRowChangeEventHandler

        Public Overloads Sub AddtblflagmstRow(ByVal row As tblflagmstRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblflagmstRow(ByVal FlagID As Decimal, ByVal FlagName As String) As tblflagmstRow
            Dim rowtblflagmstRow As tblflagmstRow = CType(Me.NewRow,tblflagmstRow)
            Dim columnValuesArray() As Object = New Object() {FlagID, FlagName}
            rowtblflagmstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblflagmstRow)
            Return rowtblflagmstRow
        End Function

        Public Function FindByFlagID(ByVal FlagID As Decimal) As tblflagmstRow
            Return CType(Me.Rows.Find(New Object() {FlagID}),tblflagmstRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblflagmstDataTable = CType(MyBase.Clone,tblflagmstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblflagmstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFlagID = MyBase.Columns("FlagID")
            Me.columnFlagName = MyBase.Columns("FlagName")
        End Sub

        Private Sub InitClass()
            Me.columnFlagID = New DataColumn("FlagID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagID)
            Me.columnFlagName = New DataColumn("FlagName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagName)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnFlagID}, true))
            Me.columnFlagID.AllowDBNull = false
            Me.columnFlagID.Unique = true
            Me.columnFlagName.MaxLength = 50
        End Sub

        Public Function NewtblflagmstRow() As tblflagmstRow
            Return CType(Me.NewRow,tblflagmstRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblflagmstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblflagmstRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblflagmstRowChanged(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblflagmstRowChanging(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblflagmstRowDeleted(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblflagmstRowDeleting(Me, New tblflagmstRowChangeEvent(CType(e.Row,tblflagmstRow), e.Action))
        End Sub

        Public Sub RemovetblflagmstRow(ByVal row As tblflagmstRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblflagmstDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblflagmstRow
        Inherits DataRow

        Private tabletblflagmst As tblflagmstDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblflagmst = CType(Me.Table,tblflagmstDataTable)
        End Sub

        Public Property FlagID() As Decimal
            Get
                Return CType(Me(Me.tabletblflagmst.FlagIDColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblflagmst.FlagIDColumn) = value
            End Set
        End Property

        Public Property FlagName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblflagmst.FlagNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FlagName' in table 'tblflagmst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblflagmst.FlagNameColumn) = value
            End Set
        End Property

        Public Function IsFlagNameNull() As Boolean
            Return Me.IsNull(Me.tabletblflagmst.FlagNameColumn)
        End Function

        Public Sub SetFlagNameNull()
            Me(Me.tabletblflagmst.FlagNameColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblflagmstRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblflagmstRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblflagmstRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblflagmstRow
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
    Public Class tblingredidtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnproductcode As DataColumn

        Private columnitemcode As DataColumn

        Private columnqty As DataColumn

        Private columnuom As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblingredidtls"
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

        Public ReadOnly Property productcodeColumn() As DataColumn
            Get
                Return Me.columnproductcode
            End Get
        End Property

        Public ReadOnly Property itemcodeColumn() As DataColumn
            Get
                Return Me.columnitemcode
            End Get
        End Property

        Public ReadOnly Property qtyColumn() As DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property

        Public ReadOnly Property uomColumn() As DataColumn
            Get
                Return Me.columnuom
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblingredidtlsRow
            Get
                Return CType(Me.Rows(index),tblingredidtlsRow)
            End Get
        End Property

        Public Event tblingredidtlsRowChanging As tblingredidtlsRowChangeEventHandler

        Public Event tblingredidtlsRowChanged As tblingredidtlsRowChangeEventHandler

        Public Event tblingredidtlsRowDeleting As tblingredidtlsRowChangeEventHandler

        Public Event tblingredidtlsRowDeleted As tblingredidtlsRowChangeEventHandler

        Public Overloads Sub AddtblingredidtlsRow(ByVal row As tblingredidtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblingredidtlsRow(ByVal productcode As Decimal, ByVal itemcode As Decimal, ByVal qty As Decimal, ByVal uom As String) As tblingredidtlsRow
            Dim rowtblingredidtlsRow As tblingredidtlsRow = CType(Me.NewRow,tblingredidtlsRow)
            Dim columnValuesArray() As Object = New Object() {productcode, itemcode, qty, uom}
            rowtblingredidtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblingredidtlsRow)
            Return rowtblingredidtlsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As tblingredidtlsDataTable = CType(MyBase.Clone,tblingredidtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New tblingredidtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnproductcode = MyBase.Columns("productcode")
            Me.columnitemcode = MyBase.Columns("itemcode")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnuom = MyBase.Columns("uom")
        End Sub

        Private Sub InitClass()
            Me.columnproductcode = New DataColumn("productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnproductcode)
            Me.columnitemcode = New DataColumn("itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcode)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnuom = New DataColumn("uom", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnuom)
            Me.columnuom.MaxLength = 50
        End Sub

        Public Function NewtblingredidtlsRow() As tblingredidtlsRow
            Return CType(Me.NewRow,tblingredidtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblingredidtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(tblingredidtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblingredidtlsRowChanged(Me, New tblingredidtlsRowChangeEvent(CType(e.Row,tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblingredidtlsRowChanging(Me, New tblingredidtlsRowChangeEvent(CType(e.Row,tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblingredidtlsRowDeleted(Me, New tblingredidtlsRowChangeEvent(CType(e.Row,tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblingredidtlsRowDeleting(Me, New tblingredidtlsRowChangeEvent(CType(e.Row,tblingredidtlsRow), e.Action))
        End Sub

        Public Sub RemovetblingredidtlsRow(ByVal row As tblingredidtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "tblingredidtlsDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblingredidtlsRow
        Inherits DataRow

        Private tabletblingredidtls As tblingredidtlsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblingredidtls = CType(Me.Table,tblingredidtlsDataTable)
        End Sub

        Public Property productcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblingredidtls.productcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'productcode' in table 'tblingredidtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblingredidtls.productcodeColumn) = value
            End Set
        End Property

        Public Property itemcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblingredidtls.itemcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'itemcode' in table 'tblingredidtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblingredidtls.itemcodeColumn) = value
            End Set
        End Property

        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblingredidtls.qtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qty' in table 'tblingredidtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblingredidtls.qtyColumn) = value
            End Set
        End Property

        Public Property uom() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblingredidtls.uomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'uom' in table 'tblingredidtls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblingredidtls.uomColumn) = value
            End Set
        End Property

        Public Function IsproductcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblingredidtls.productcodeColumn)
        End Function

        Public Sub SetproductcodeNull()
            Me(Me.tabletblingredidtls.productcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsitemcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblingredidtls.itemcodeColumn)
        End Function

        Public Sub SetitemcodeNull()
            Me(Me.tabletblingredidtls.itemcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabletblingredidtls.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tabletblingredidtls.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tabletblingredidtls.uomColumn)
        End Function

        Public Sub SetuomNull()
            Me(Me.tabletblingredidtls.uomColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblingredidtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As tblingredidtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As tblingredidtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblingredidtlsRow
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
    Public Class TBLKITCHENITEMSDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnitemcode As DataColumn

        Private columnitemname As DataColumn

        Private columnflag As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TBLKITCHENITEMS"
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

        Public ReadOnly Property itemcodeColumn() As DataColumn
            Get
                Return Me.columnitemcode
            End Get
        End Property

        Public ReadOnly Property itemnameColumn() As DataColumn
            Get
                Return Me.columnitemname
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLKITCHENITEMSRow
            Get
                Return CType(Me.Rows(index),TBLKITCHENITEMSRow)
            End Get
        End Property

        Public Event TBLKITCHENITEMSRowChanging As TBLKITCHENITEMSRowChangeEventHandler

        Public Event TBLKITCHENITEMSRowChanged As TBLKITCHENITEMSRowChangeEventHandler

        Public Event TBLKITCHENITEMSRowDeleting As TBLKITCHENITEMSRowChangeEventHandler

        Public Event TBLKITCHENITEMSRowDeleted As TBLKITCHENITEMSRowChangeEventHandler

        Public Overloads Sub AddTBLKITCHENITEMSRow(ByVal row As TBLKITCHENITEMSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTBLKITCHENITEMSRow(ByVal itemname As String, ByVal flag As Decimal) As TBLKITCHENITEMSRow
            Dim rowTBLKITCHENITEMSRow As TBLKITCHENITEMSRow = CType(Me.NewRow,TBLKITCHENITEMSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, itemname, flag}
            rowTBLKITCHENITEMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKITCHENITEMSRow)
            Return rowTBLKITCHENITEMSRow
        End Function

        Public Function FindByitemcode(ByVal itemcode As Decimal) As TBLKITCHENITEMSRow
            Return CType(Me.Rows.Find(New Object() {itemcode}),TBLKITCHENITEMSRow)
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As TBLKITCHENITEMSDataTable = CType(MyBase.Clone,TBLKITCHENITEMSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New TBLKITCHENITEMSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnitemcode = MyBase.Columns("itemcode")
            Me.columnitemname = MyBase.Columns("itemname")
            Me.columnflag = MyBase.Columns("flag")
        End Sub

        Private Sub InitClass()
            Me.columnitemcode = New DataColumn("itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcode)
            Me.columnitemname = New DataColumn("itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnitemname)
            Me.columnflag = New DataColumn("flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnflag)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnitemcode}, true))
            Me.columnitemcode.AutoIncrement = true
            Me.columnitemcode.AutoIncrementSeed = -1
            Me.columnitemcode.AutoIncrementStep = -1
            Me.columnitemcode.AllowDBNull = false
            Me.columnitemcode.ReadOnly = true
            Me.columnitemcode.Unique = true
            Me.columnitemname.MaxLength = 100
        End Sub

        Public Function NewTBLKITCHENITEMSRow() As TBLKITCHENITEMSRow
            Return CType(Me.NewRow,TBLKITCHENITEMSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TBLKITCHENITEMSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TBLKITCHENITEMSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLKITCHENITEMSRowChanged(Me, New TBLKITCHENITEMSRowChangeEvent(CType(e.Row,TBLKITCHENITEMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLKITCHENITEMSRowChanging(Me, New TBLKITCHENITEMSRowChangeEvent(CType(e.Row,TBLKITCHENITEMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLKITCHENITEMSRowDeleted(Me, New TBLKITCHENITEMSRowChangeEvent(CType(e.Row,TBLKITCHENITEMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLKITCHENITEMSRowDeleting(Me, New TBLKITCHENITEMSRowChangeEvent(CType(e.Row,TBLKITCHENITEMSRow), e.Action))
        End Sub

        Public Sub RemoveTBLKITCHENITEMSRow(ByVal row As TBLKITCHENITEMSRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "TBLKITCHENITEMSDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKITCHENITEMSRow
        Inherits DataRow

        Private tableTBLKITCHENITEMS As TBLKITCHENITEMSDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKITCHENITEMS = CType(Me.Table,TBLKITCHENITEMSDataTable)
        End Sub

        Public Property itemcode() As Decimal
            Get
                Return CType(Me(Me.tableTBLKITCHENITEMS.itemcodeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTBLKITCHENITEMS.itemcodeColumn) = value
            End Set
        End Property

        Public Property itemname() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKITCHENITEMS.itemnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'itemname' in table 'TBLKITCHENITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKITCHENITEMS.itemnameColumn) = value
            End Set
        End Property

        Public Property flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTBLKITCHENITEMS.flagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'flag' in table 'TBLKITCHENITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKITCHENITEMS.flagColumn) = value
            End Set
        End Property

        Public Function IsitemnameNull() As Boolean
            Return Me.IsNull(Me.tableTBLKITCHENITEMS.itemnameColumn)
        End Function

        Public Sub SetitemnameNull()
            Me(Me.tableTBLKITCHENITEMS.itemnameColumn) = Convert.DBNull
        End Sub

        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tableTBLKITCHENITEMS.flagColumn)
        End Function

        Public Sub SetflagNull()
            Me(Me.tableTBLKITCHENITEMS.flagColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKITCHENITEMSRowChangeEvent
        Inherits EventArgs

        Private eventRow As TBLKITCHENITEMSRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As TBLKITCHENITEMSRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TBLKITCHENITEMSRow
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
