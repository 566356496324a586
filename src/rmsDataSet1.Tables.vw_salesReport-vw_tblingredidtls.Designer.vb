Partial Public Class rmsDataSet1
    Inherits DataSet

    Partial Public Class vw_salesReportRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_salesReport = CType(Me.Table,vw_salesReportDataTable)
        End Sub

        Public Property Productcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ProductcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Productcode' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ProductcodeColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ProductNameColumn) = value
            End Set
        End Property

        Public Property Billdt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.BilldtColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billdt' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.BilldtColumn) = value
            End Set
        End Property

        Public Property paymode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.paymodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'paymode' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.paymodeColumn) = value
            End Set
        End Property

        Public Property PaymodeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.PaymodeNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PaymodeName' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.PaymodeNameColumn) = value
            End Set
        End Property

        Public Property Billed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.BilledColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Billed' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.BilledColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.FlagColumn) = value
            End Set
        End Property

        Public Property BillNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.BillNoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BillNo' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.BillNoColumn) = value
            End Set
        End Property

        Public Property CUSTOMERID() As Decimal
            Get
                Return CType(Me(Me.tablevw_salesReport.CUSTOMERIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_salesReport.CUSTOMERIDColumn) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.CustomerNameColumn) = value
            End Set
        End Property

        Public Property Ph1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Ph1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ph1' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Ph1Column) = value
            End Set
        End Property

        Public Property ph2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ph2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph2' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ph2Column) = value
            End Set
        End Property

        Public Property ph3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ph3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph3' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ph3Column) = value
            End Set
        End Property

        Public Property ph4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ph4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph4' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ph4Column) = value
            End Set
        End Property

        Public Property ph5() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.ph5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph5' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.ph5Column) = value
            End Set
        End Property

        Public Property Addressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Addressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline1' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Addressline1Column) = value
            End Set
        End Property

        Public Property Addressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Addressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline2' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Addressline2Column) = value
            End Set
        End Property

        Public Property Addressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Addressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline3' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Addressline3Column) = value
            End Set
        End Property

        Public Property FLAGSTATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.FLAGSTATUSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FLAGSTATUS' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.FLAGSTATUSColumn) = value
            End Set
        End Property

        Public Property COMPANYCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.COMPANYCODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COMPANYCODE' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.COMPANYCODEColumn) = value
            End Set
        End Property

        Public Property LOCCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.LOCCODEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LOCCODE' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.LOCCODEColumn) = value
            End Set
        End Property

        Public Property locname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.locnameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'locname' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.locnameColumn) = value
            End Set
        End Property

        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Address1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Address1Column) = value
            End Set
        End Property

        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.Address2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.Address2Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.CityColumn) = value
            End Set
        End Property

        Public Property GrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_salesReport.GrandTotalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GrandTotal' in table 'vw_salesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_salesReport.GrandTotalColumn) = value
            End Set
        End Property

        Public Function IsProductcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ProductcodeColumn)
        End Function

        Public Sub SetProductcodeNull()
            Me(Me.tablevw_salesReport.ProductcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_salesReport.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsBilldtNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.BilldtColumn)
        End Function

        Public Sub SetBilldtNull()
            Me(Me.tablevw_salesReport.BilldtColumn) = Convert.DBNull
        End Sub

        Public Function IspaymodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.paymodeColumn)
        End Function

        Public Sub SetpaymodeNull()
            Me(Me.tablevw_salesReport.paymodeColumn) = Convert.DBNull
        End Sub

        Public Function IsPaymodeNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.PaymodeNameColumn)
        End Function

        Public Sub SetPaymodeNameNull()
            Me(Me.tablevw_salesReport.PaymodeNameColumn) = Convert.DBNull
        End Sub

        Public Function IsBilledNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.BilledColumn)
        End Function

        Public Sub SetBilledNull()
            Me(Me.tablevw_salesReport.BilledColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tablevw_salesReport.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsBillNoNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.BillNoColumn)
        End Function

        Public Sub SetBillNoNull()
            Me(Me.tablevw_salesReport.BillNoColumn) = Convert.DBNull
        End Sub

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tablevw_salesReport.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Ph1Column)
        End Function

        Public Sub SetPh1Null()
            Me(Me.tablevw_salesReport.Ph1Column) = Convert.DBNull
        End Sub

        Public Function Isph2Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ph2Column)
        End Function

        Public Sub Setph2Null()
            Me(Me.tablevw_salesReport.ph2Column) = Convert.DBNull
        End Sub

        Public Function Isph3Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ph3Column)
        End Function

        Public Sub Setph3Null()
            Me(Me.tablevw_salesReport.ph3Column) = Convert.DBNull
        End Sub

        Public Function Isph4Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ph4Column)
        End Function

        Public Sub Setph4Null()
            Me(Me.tablevw_salesReport.ph4Column) = Convert.DBNull
        End Sub

        Public Function Isph5Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.ph5Column)
        End Function

        Public Sub Setph5Null()
            Me(Me.tablevw_salesReport.ph5Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline1Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Addressline1Column)
        End Function

        Public Sub SetAddressline1Null()
            Me(Me.tablevw_salesReport.Addressline1Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline2Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Addressline2Column)
        End Function

        Public Sub SetAddressline2Null()
            Me(Me.tablevw_salesReport.Addressline2Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline3Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Addressline3Column)
        End Function

        Public Sub SetAddressline3Null()
            Me(Me.tablevw_salesReport.Addressline3Column) = Convert.DBNull
        End Sub

        Public Function IsFLAGSTATUSNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.FLAGSTATUSColumn)
        End Function

        Public Sub SetFLAGSTATUSNull()
            Me(Me.tablevw_salesReport.FLAGSTATUSColumn) = Convert.DBNull
        End Sub

        Public Function IsCOMPANYCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.COMPANYCODEColumn)
        End Function

        Public Sub SetCOMPANYCODENull()
            Me(Me.tablevw_salesReport.COMPANYCODEColumn) = Convert.DBNull
        End Sub

        Public Function IsLOCCODENull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.LOCCODEColumn)
        End Function

        Public Sub SetLOCCODENull()
            Me(Me.tablevw_salesReport.LOCCODEColumn) = Convert.DBNull
        End Sub

        Public Function IslocnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.locnameColumn)
        End Function

        Public Sub SetlocnameNull()
            Me(Me.tablevw_salesReport.locnameColumn) = Convert.DBNull
        End Sub

        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Address1Column)
        End Function

        Public Sub SetAddress1Null()
            Me(Me.tablevw_salesReport.Address1Column) = Convert.DBNull
        End Sub

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tablevw_salesReport.Address2Column)
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_salesReportRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_salesReportRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_salesReportRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_salesReportRow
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

    Partial Public Class vw_ssrDataTable
        Public Event vw_ssrRowChanging As vw_ssrRowChangeEventHandler

        Public Event vw_ssrRowChanged As vw_ssrRowChangeEventHandler

        Public Event vw_ssrRowDeleting As vw_ssrRowChangeEventHandler

        Public Event vw_ssrRowDeleted As vw_ssrRowChangeEventHandler

        Public Overloads Sub Addvw_ssrRow(ByVal row As vw_ssrRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_ssrRow(ByVal Itemcode As Decimal, ByVal Inqty As Decimal, ByVal Outqty As Decimal, ByVal closingqty As Decimal, ByVal Itemname As String) As vw_ssrRow
            Dim rowvw_ssrRow As vw_ssrRow = CType(Me.NewRow,vw_ssrRow)
            Dim columnValuesArray() As Object = New Object() {Itemcode, Inqty, Outqty, closingqty, Itemname}
            rowvw_ssrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_ssrRow)
            Return rowvw_ssrRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_ssrDataTable = CType(MyBase.Clone,vw_ssrDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_ssrDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnInqty = MyBase.Columns("Inqty")
            Me.columnOutqty = MyBase.Columns("Outqty")
            Me.columnclosingqty = MyBase.Columns("closingqty")
            Me.columnItemname = MyBase.Columns("Itemname")
        End Sub

        Private Sub InitClass()
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnInqty = New DataColumn("Inqty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnInqty)
            Me.columnOutqty = New DataColumn("Outqty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOutqty)
            Me.columnclosingqty = New DataColumn("closingqty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclosingqty)
            Me.columnItemname = New DataColumn("Itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemname)
        End Sub

        Public Function Newvw_ssrRow() As vw_ssrRow
            Return CType(Me.NewRow,vw_ssrRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_ssrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_ssrRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_ssrRowChanged(Me, New vw_ssrRowChangeEvent(CType(e.Row,vw_ssrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_ssrRowChanging(Me, New vw_ssrRowChangeEvent(CType(e.Row,vw_ssrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_ssrRowDeleted(Me, New vw_ssrRowChangeEvent(CType(e.Row,vw_ssrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_ssrRowDeleting(Me, New vw_ssrRowChangeEvent(CType(e.Row,vw_ssrRow), e.Action))
        End Sub

        Public Sub Removevw_ssrRow(ByVal row As vw_ssrRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_ssrDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_ssrRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_ssrRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_ssrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_ssrRow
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
    Public Class vw_stockitemsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnItemcode As DataColumn

        Private columnItemname As DataColumn

        Private columnUOM As DataColumn

        Private columnFlag As DataColumn

        Private columnCategoryName As DataColumn

        Private columnMininvlevel As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_stockitems"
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

        Public ReadOnly Property UOMColumn() As DataColumn
            Get
                Return Me.columnUOM
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property CategoryNameColumn() As DataColumn
            Get
                Return Me.columnCategoryName
            End Get
        End Property

        Public ReadOnly Property MininvlevelColumn() As DataColumn
            Get
                Return Me.columnMininvlevel
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_stockitemsRow
            Get
                Return CType(Me.Rows(index),vw_stockitemsRow)
            End Get
        End Property

        Public Event vw_stockitemsRowChanging As vw_stockitemsRowChangeEventHandler

        Public Event vw_stockitemsRowChanged As vw_stockitemsRowChangeEventHandler

        Public Event vw_stockitemsRowDeleting As vw_stockitemsRowChangeEventHandler

        Public Event vw_stockitemsRowDeleted As vw_stockitemsRowChangeEventHandler

        Public Overloads Sub Addvw_stockitemsRow(ByVal row As vw_stockitemsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_stockitemsRow(ByVal Itemcode As Decimal, ByVal Itemname As String, ByVal UOM As String, ByVal Flag As Decimal, ByVal CategoryName As String, ByVal Mininvlevel As Decimal) As vw_stockitemsRow
            Dim rowvw_stockitemsRow As vw_stockitemsRow = CType(Me.NewRow,vw_stockitemsRow)
            Dim columnValuesArray() As Object = New Object() {Itemcode, Itemname, UOM, Flag, CategoryName, Mininvlevel}
            rowvw_stockitemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_stockitemsRow)
            Return rowvw_stockitemsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_stockitemsDataTable = CType(MyBase.Clone,vw_stockitemsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_stockitemsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnItemname = MyBase.Columns("Itemname")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnCategoryName = MyBase.Columns("CategoryName")
            Me.columnMininvlevel = MyBase.Columns("Mininvlevel")
        End Sub

        Private Sub InitClass()
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnItemname = New DataColumn("Itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemname)
            Me.columnUOM = New DataColumn("UOM", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnCategoryName = New DataColumn("CategoryName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryName)
            Me.columnMininvlevel = New DataColumn("Mininvlevel", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMininvlevel)
            Me.columnItemcode.AllowDBNull = false
        End Sub

        Public Function Newvw_stockitemsRow() As vw_stockitemsRow
            Return CType(Me.NewRow,vw_stockitemsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_stockitemsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_stockitemsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_stockitemsRowChanged(Me, New vw_stockitemsRowChangeEvent(CType(e.Row,vw_stockitemsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_stockitemsRowChanging(Me, New vw_stockitemsRowChangeEvent(CType(e.Row,vw_stockitemsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_stockitemsRowDeleted(Me, New vw_stockitemsRowChangeEvent(CType(e.Row,vw_stockitemsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_stockitemsRowDeleting(Me, New vw_stockitemsRowChangeEvent(CType(e.Row,vw_stockitemsRow), e.Action))
        End Sub

        Public Sub Removevw_stockitemsRow(ByVal row As vw_stockitemsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_stockitemsDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_stockitemsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_stockitemsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_stockitemsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_stockitemsRow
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
    Public Class vw_tablebookingDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columntblid As DataColumn

        Private columntblname As DataColumn

        Private columnFlag As DataColumn

        Private columnloccode As DataColumn

        Private columnAmt As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_tablebooking"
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

        Public ReadOnly Property tblnameColumn() As DataColumn
            Get
                Return Me.columntblname
            End Get
        End Property

        Public ReadOnly Property FlagColumn() As DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property

        Public ReadOnly Property loccodeColumn() As DataColumn
            Get
                Return Me.columnloccode
            End Get
        End Property

        Public ReadOnly Property AmtColumn() As DataColumn
            Get
                Return Me.columnAmt
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_tablebookingRow
            Get
                Return CType(Me.Rows(index),vw_tablebookingRow)
            End Get
        End Property

        Public Event vw_tablebookingRowChanging As vw_tablebookingRowChangeEventHandler

        Public Event vw_tablebookingRowChanged As vw_tablebookingRowChangeEventHandler

        Public Event vw_tablebookingRowDeleting As vw_tablebookingRowChangeEventHandler

        Public Event vw_tablebookingRowDeleted As vw_tablebookingRowChangeEventHandler

        Public Overloads Sub Addvw_tablebookingRow(ByVal row As vw_tablebookingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_tablebookingRow(ByVal tblid As Decimal, ByVal tblname As String, ByVal Flag As Decimal, ByVal loccode As Decimal, ByVal Amt As Decimal) As vw_tablebookingRow
            Dim rowvw_tablebookingRow As vw_tablebookingRow = CType(Me.NewRow,vw_tablebookingRow)
            Dim columnValuesArray() As Object = New Object() {tblid, tblname, Flag, loccode, Amt}
            rowvw_tablebookingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_tablebookingRow)
            Return rowvw_tablebookingRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_tablebookingDataTable = CType(MyBase.Clone,vw_tablebookingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_tablebookingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columntblid = MyBase.Columns("tblid")
            Me.columntblname = MyBase.Columns("tblname")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columnAmt = MyBase.Columns("Amt")
        End Sub

        Private Sub InitClass()
            Me.columntblid = New DataColumn("tblid", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblid)
            Me.columntblname = New DataColumn("tblname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntblname)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnloccode = New DataColumn("loccode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columnAmt = New DataColumn("Amt", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt)
            Me.columntblid.AllowDBNull = false
        End Sub

        Public Function Newvw_tablebookingRow() As vw_tablebookingRow
            Return CType(Me.NewRow,vw_tablebookingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_tablebookingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_tablebookingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_tablebookingRowChanged(Me, New vw_tablebookingRowChangeEvent(CType(e.Row,vw_tablebookingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_tablebookingRowChanging(Me, New vw_tablebookingRowChangeEvent(CType(e.Row,vw_tablebookingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_tablebookingRowDeleted(Me, New vw_tablebookingRowChangeEvent(CType(e.Row,vw_tablebookingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_tablebookingRowDeleting(Me, New vw_tablebookingRowChangeEvent(CType(e.Row,vw_tablebookingRow), e.Action))
        End Sub

        Public Sub Removevw_tablebookingRow(ByVal row As vw_tablebookingRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_tablebookingDataTable")
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_tablebookingRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_tablebookingRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_tablebookingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_tablebookingRow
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
    Public Class vw_tblingredidtlsDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnProductCode As DataColumn

        Private columnProductName As DataColumn

        Private columnItemcode As DataColumn

        Private columnItemname As DataColumn

        Private columnqty As DataColumn

        Private columnuom As DataColumn

        Private columnExpr1 As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_tblingredidtls"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_tblingredidtlsRow
            Get
                Return CType(Me.Rows(index),vw_tblingredidtlsRow)
            End Get
        End Property

        Public Event vw_tblingredidtlsRowChanging As vw_tblingredidtlsRowChangeEventHandler

        Public Event vw_tblingredidtlsRowChanged As vw_tblingredidtlsRowChangeEventHandler

        Public Event vw_tblingredidtlsRowDeleting As vw_tblingredidtlsRowChangeEventHandler

        Public Event vw_tblingredidtlsRowDeleted As vw_tblingredidtlsRowChangeEventHandler

        Public Overloads Sub Addvw_tblingredidtlsRow(ByVal row As vw_tblingredidtlsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_tblingredidtlsRow(ByVal ProductCode As Decimal, ByVal ProductName As String, ByVal Itemcode As Decimal, ByVal Itemname As String, ByVal qty As Decimal, ByVal uom As String, ByVal Expr1 As Decimal) As vw_tblingredidtlsRow
            Dim rowvw_tblingredidtlsRow As vw_tblingredidtlsRow = CType(Me.NewRow,vw_tblingredidtlsRow)
            Dim columnValuesArray() As Object = New Object() {ProductCode, ProductName, Itemcode, Itemname, qty, uom, Expr1}
            rowvw_tblingredidtlsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_tblingredidtlsRow)
            Return rowvw_tblingredidtlsRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_tblingredidtlsDataTable = CType(MyBase.Clone,vw_tblingredidtlsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_tblingredidtlsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnProductCode = MyBase.Columns("ProductCode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnItemcode = MyBase.Columns("Itemcode")
            Me.columnItemname = MyBase.Columns("Itemname")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnuom = MyBase.Columns("uom")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub

        Private Sub InitClass()
            Me.columnProductCode = New DataColumn("ProductCode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnItemcode = New DataColumn("Itemcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemcode)
            Me.columnItemname = New DataColumn("Itemname", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnItemname)
            Me.columnqty = New DataColumn("qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnuom = New DataColumn("uom", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnuom)
            Me.columnExpr1 = New DataColumn("Expr1", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnProductCode.AllowDBNull = false
        End Sub

        Public Function Newvw_tblingredidtlsRow() As vw_tblingredidtlsRow
            Return CType(Me.NewRow,vw_tblingredidtlsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_tblingredidtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_tblingredidtlsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_tblingredidtlsRowChanged(Me, New vw_tblingredidtlsRowChangeEvent(CType(e.Row,vw_tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_tblingredidtlsRowChanging(Me, New vw_tblingredidtlsRowChangeEvent(CType(e.Row,vw_tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_tblingredidtlsRowDeleted(Me, New vw_tblingredidtlsRowChangeEvent(CType(e.Row,vw_tblingredidtlsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_tblingredidtlsRowDeleting(Me, New vw_tblingredidtlsRowChangeEvent(CType(e.Row,vw_tblingredidtlsRow), e.Action))
        End Sub

        Public Sub Removevw_tblingredidtlsRow(ByVal row As vw_tblingredidtlsRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_tblingredidtlsDataTable")
        End Function
    End Class

    Partial Public Class vw_tblingredidtlsRow
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_tblingredidtls.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsItemcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.ItemcodeColumn)
        End Function

        Public Sub SetItemcodeNull()
            Me(Me.tablevw_tblingredidtls.ItemcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsItemnameNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.ItemnameColumn)
        End Function

        Public Sub SetItemnameNull()
            Me(Me.tablevw_tblingredidtls.ItemnameColumn) = Convert.DBNull
        End Sub

        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.qtyColumn)
        End Function

        Public Sub SetqtyNull()
            Me(Me.tablevw_tblingredidtls.qtyColumn) = Convert.DBNull
        End Sub

        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.uomColumn)
        End Function

        Public Sub SetuomNull()
            Me(Me.tablevw_tblingredidtls.uomColumn) = Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tablevw_tblingredidtls.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tablevw_tblingredidtls.Expr1Column) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_tblingredidtlsRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_tblingredidtlsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_tblingredidtlsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_tblingredidtlsRow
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
