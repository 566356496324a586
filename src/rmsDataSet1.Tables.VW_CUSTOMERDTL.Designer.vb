Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VW_CUSTOMERDTLDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnPh1 As DataColumn

        Private columnCustomerName As DataColumn

        Private columnph2 As DataColumn

        Private columnph3 As DataColumn

        Private columnph4 As DataColumn

        Private columnph5 As DataColumn

        Private columnAddressline1 As DataColumn

        Private columnAddressline2 As DataColumn

        Private columnAddressline3 As DataColumn

        Private columnCity As DataColumn

        Private columnDistrict As DataColumn

        Private columnState As DataColumn

        Private columnDaddressline1 As DataColumn

        Private columnDaddressline2 As DataColumn

        Private columnDaddressline3 As DataColumn

        Private columnDcity As DataColumn

        Private columnDdistrict As DataColumn

        Private columnDstate As DataColumn

        Private columnPin As DataColumn

        Private columnDpin As DataColumn

        Private columnRemark As DataColumn

        Private columnloccode As DataColumn

        Private columncompanycode As DataColumn

        Private columnPlacedOrders As DataColumn

        Private columnCancelledOrders As DataColumn

        Private columnSales As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VW_CUSTOMERDTL"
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

        Public ReadOnly Property Ph1Column() As DataColumn
            Get
                Return Me.columnPh1
            End Get
        End Property

        Public ReadOnly Property CustomerNameColumn() As DataColumn
            Get
                Return Me.columnCustomerName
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

        Public ReadOnly Property DistrictColumn() As DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property

        Public ReadOnly Property StateColumn() As DataColumn
            Get
                Return Me.columnState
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

        Public ReadOnly Property PinColumn() As DataColumn
            Get
                Return Me.columnPin
            End Get
        End Property

        Public ReadOnly Property DpinColumn() As DataColumn
            Get
                Return Me.columnDpin
            End Get
        End Property

        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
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

        Public ReadOnly Property PlacedOrdersColumn() As DataColumn
            Get
                Return Me.columnPlacedOrders
            End Get
        End Property

        Public ReadOnly Property CancelledOrdersColumn() As DataColumn
            Get
                Return Me.columnCancelledOrders
            End Get
        End Property

        Public ReadOnly Property SalesColumn() As DataColumn
            Get
                Return Me.columnSales
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_CUSTOMERDTLRow
            Get
                Return CType(Me.Rows(index),VW_CUSTOMERDTLRow)
            End Get
        End Property

        Public Event VW_CUSTOMERDTLRowChanging As VW_CUSTOMERDTLRowChangeEventHandler

        Public Event VW_CUSTOMERDTLRowChanged As VW_CUSTOMERDTLRowChangeEventHandler

        Public Event VW_CUSTOMERDTLRowDeleting As VW_CUSTOMERDTLRowChangeEventHandler

        Public Event VW_CUSTOMERDTLRowDeleted As VW_CUSTOMERDTLRowChangeEventHandler

        Public Overloads Sub AddVW_CUSTOMERDTLRow(ByVal row As VW_CUSTOMERDTLRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVW_CUSTOMERDTLRow(ByVal CUSTOMERID As Decimal, ByVal Ph1 As String, ByVal CustomerName As String, ByVal ph2 As String, ByVal ph3 As String, ByVal ph4 As String, ByVal ph5 As String, ByVal Addressline1 As String, ByVal Addressline2 As String, ByVal Addressline3 As String, ByVal City As String, ByVal District As String, ByVal State As String, ByVal Daddressline1 As String, ByVal Daddressline2 As String, ByVal Daddressline3 As String, ByVal Dcity As String, ByVal Ddistrict As String, ByVal Dstate As String, ByVal Pin As String, ByVal Dpin As String, ByVal Remark As String, ByVal loccode As String, ByVal companycode As String, ByVal PlacedOrders As Decimal, ByVal CancelledOrders As Decimal, ByVal Sales As Decimal) As VW_CUSTOMERDTLRow
            Dim rowVW_CUSTOMERDTLRow As VW_CUSTOMERDTLRow = CType(Me.NewRow,VW_CUSTOMERDTLRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMERID, Ph1, CustomerName, ph2, ph3, ph4, ph5, Addressline1, Addressline2, Addressline3, City, District, State, Daddressline1, Daddressline2, Daddressline3, Dcity, Ddistrict, Dstate, Pin, Dpin, Remark, loccode, companycode, PlacedOrders, CancelledOrders, Sales}
            rowVW_CUSTOMERDTLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_CUSTOMERDTLRow)
            Return rowVW_CUSTOMERDTLRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As VW_CUSTOMERDTLDataTable = CType(MyBase.Clone,VW_CUSTOMERDTLDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New VW_CUSTOMERDTLDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnPh1 = MyBase.Columns("Ph1")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnph2 = MyBase.Columns("ph2")
            Me.columnph3 = MyBase.Columns("ph3")
            Me.columnph4 = MyBase.Columns("ph4")
            Me.columnph5 = MyBase.Columns("ph5")
            Me.columnAddressline1 = MyBase.Columns("Addressline1")
            Me.columnAddressline2 = MyBase.Columns("Addressline2")
            Me.columnAddressline3 = MyBase.Columns("Addressline3")
            Me.columnCity = MyBase.Columns("City")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnState = MyBase.Columns("State")
            Me.columnDaddressline1 = MyBase.Columns("Daddressline1")
            Me.columnDaddressline2 = MyBase.Columns("Daddressline2")
            Me.columnDaddressline3 = MyBase.Columns("Daddressline3")
            Me.columnDcity = MyBase.Columns("Dcity")
            Me.columnDdistrict = MyBase.Columns("Ddistrict")
            Me.columnDstate = MyBase.Columns("Dstate")
            Me.columnPin = MyBase.Columns("Pin")
            Me.columnDpin = MyBase.Columns("Dpin")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columncompanycode = MyBase.Columns("companycode")
            Me.columnPlacedOrders = MyBase.Columns("PlacedOrders")
            Me.columnCancelledOrders = MyBase.Columns("CancelledOrders")
            Me.columnSales = MyBase.Columns("Sales")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnPh1 = New DataColumn("Ph1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPh1)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnph2 = New DataColumn("ph2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph2)
            Me.columnph3 = New DataColumn("ph3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph3)
            Me.columnph4 = New DataColumn("ph4", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph4)
            Me.columnph5 = New DataColumn("ph5", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnph5)
            Me.columnAddressline1 = New DataColumn("Addressline1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline1)
            Me.columnAddressline2 = New DataColumn("Addressline2", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline2)
            Me.columnAddressline3 = New DataColumn("Addressline3", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressline3)
            Me.columnCity = New DataColumn("City", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnDistrict = New DataColumn("District", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnState = New DataColumn("State", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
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
            Me.columnPin = New DataColumn("Pin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPin)
            Me.columnDpin = New DataColumn("Dpin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDpin)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnloccode = New DataColumn("loccode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columncompanycode = New DataColumn("companycode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnPlacedOrders = New DataColumn("PlacedOrders", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacedOrders)
            Me.columnCancelledOrders = New DataColumn("CancelledOrders", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelledOrders)
            Me.columnSales = New DataColumn("Sales", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSales)
            Me.columnCUSTOMERID.AllowDBNull = false
        End Sub

        Public Function NewVW_CUSTOMERDTLRow() As VW_CUSTOMERDTLRow
            Return CType(Me.NewRow,VW_CUSTOMERDTLRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VW_CUSTOMERDTLRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(VW_CUSTOMERDTLRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VW_CUSTOMERDTLRowChanged(Me, New VW_CUSTOMERDTLRowChangeEvent(CType(e.Row,VW_CUSTOMERDTLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VW_CUSTOMERDTLRowChanging(Me, New VW_CUSTOMERDTLRowChangeEvent(CType(e.Row,VW_CUSTOMERDTLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VW_CUSTOMERDTLRowDeleted(Me, New VW_CUSTOMERDTLRowChangeEvent(CType(e.Row,VW_CUSTOMERDTLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VW_CUSTOMERDTLRowDeleting(Me, New VW_CUSTOMERDTLRowChangeEvent(CType(e.Row,VW_CUSTOMERDTLRow), e.Action))
        End Sub

        Public Sub RemoveVW_CUSTOMERDTLRow(ByVal row As VW_CUSTOMERDTLRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "VW_CUSTOMERDTLDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VW_CUSTOMERDTLRow
        Inherits DataRow

        Private tableVW_CUSTOMERDTL As VW_CUSTOMERDTLDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableVW_CUSTOMERDTL = CType(Me.Table,VW_CUSTOMERDTLDataTable)
        End Sub

        Public Property CUSTOMERID() As Decimal
            Get
                Return CType(Me(Me.tableVW_CUSTOMERDTL.CUSTOMERIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.CUSTOMERIDColumn) = value
            End Set
        End Property

        Public Property Ph1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Ph1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ph1' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Ph1Column) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.CustomerNameColumn) = value
            End Set
        End Property

        Public Property ph2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.ph2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph2' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.ph2Column) = value
            End Set
        End Property

        Public Property ph3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.ph3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph3' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.ph3Column) = value
            End Set
        End Property

        Public Property ph4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.ph4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph4' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.ph4Column) = value
            End Set
        End Property

        Public Property ph5() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.ph5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph5' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.ph5Column) = value
            End Set
        End Property

        Public Property Addressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Addressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline1' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Addressline1Column) = value
            End Set
        End Property

        Public Property Addressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Addressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline2' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Addressline2Column) = value
            End Set
        End Property

        Public Property Addressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Addressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline3' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Addressline3Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.CityColumn) = value
            End Set
        End Property

        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.DistrictColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'District' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.DistrictColumn) = value
            End Set
        End Property

        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.StateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.StateColumn) = value
            End Set
        End Property

        Public Property Daddressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Daddressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline1' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Daddressline1Column) = value
            End Set
        End Property

        Public Property Daddressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Daddressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline2' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Daddressline2Column) = value
            End Set
        End Property

        Public Property Daddressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.Daddressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline3' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.Daddressline3Column) = value
            End Set
        End Property

        Public Property Dcity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.DcityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dcity' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.DcityColumn) = value
            End Set
        End Property

        Public Property Ddistrict() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.DdistrictColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ddistrict' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.DdistrictColumn) = value
            End Set
        End Property

        Public Property Dstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.DstateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dstate' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.DstateColumn) = value
            End Set
        End Property

        Public Property Pin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.PinColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Pin' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.PinColumn) = value
            End Set
        End Property

        Public Property Dpin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.DpinColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dpin' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.DpinColumn) = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.RemarkColumn) = value
            End Set
        End Property

        Public Property loccode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.loccodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.loccodeColumn) = value
            End Set
        End Property

        Public Property companycode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.companycodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.companycodeColumn) = value
            End Set
        End Property

        Public Property PlacedOrders() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.PlacedOrdersColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PlacedOrders' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.PlacedOrdersColumn) = value
            End Set
        End Property

        Public Property CancelledOrders() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.CancelledOrdersColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CancelledOrders' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.CancelledOrdersColumn) = value
            End Set
        End Property

        Public Property Sales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERDTL.SalesColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Sales' in table 'VW_CUSTOMERDTL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERDTL.SalesColumn) = value
            End Set
        End Property

        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Ph1Column)
        End Function

        Public Sub SetPh1Null()
            Me(Me.tableVW_CUSTOMERDTL.Ph1Column) = Convert.DBNull
        End Sub

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tableVW_CUSTOMERDTL.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function Isph2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.ph2Column)
        End Function

        Public Sub Setph2Null()
            Me(Me.tableVW_CUSTOMERDTL.ph2Column) = Convert.DBNull
        End Sub

        Public Function Isph3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.ph3Column)
        End Function

        Public Sub Setph3Null()
            Me(Me.tableVW_CUSTOMERDTL.ph3Column) = Convert.DBNull
        End Sub

        Public Function Isph4Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.ph4Column)
        End Function

        Public Sub Setph4Null()
            Me(Me.tableVW_CUSTOMERDTL.ph4Column) = Convert.DBNull
        End Sub

        Public Function Isph5Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.ph5Column)
        End Function

        Public Sub Setph5Null()
            Me(Me.tableVW_CUSTOMERDTL.ph5Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Addressline1Column)
        End Function

        Public Sub SetAddressline1Null()
            Me(Me.tableVW_CUSTOMERDTL.Addressline1Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Addressline2Column)
        End Function

        Public Sub SetAddressline2Null()
            Me(Me.tableVW_CUSTOMERDTL.Addressline2Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Addressline3Column)
        End Function

        Public Sub SetAddressline3Null()
            Me(Me.tableVW_CUSTOMERDTL.Addressline3Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tableVW_CUSTOMERDTL.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.DistrictColumn)
        End Function

        Public Sub SetDistrictNull()
            Me(Me.tableVW_CUSTOMERDTL.DistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tableVW_CUSTOMERDTL.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsDaddressline1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Daddressline1Column)
        End Function

        Public Sub SetDaddressline1Null()
            Me(Me.tableVW_CUSTOMERDTL.Daddressline1Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Daddressline2Column)
        End Function

        Public Sub SetDaddressline2Null()
            Me(Me.tableVW_CUSTOMERDTL.Daddressline2Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.Daddressline3Column)
        End Function

        Public Sub SetDaddressline3Null()
            Me(Me.tableVW_CUSTOMERDTL.Daddressline3Column) = Convert.DBNull
        End Sub

        Public Function IsDcityNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.DcityColumn)
        End Function

        Public Sub SetDcityNull()
            Me(Me.tableVW_CUSTOMERDTL.DcityColumn) = Convert.DBNull
        End Sub

        Public Function IsDdistrictNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.DdistrictColumn)
        End Function

        Public Sub SetDdistrictNull()
            Me(Me.tableVW_CUSTOMERDTL.DdistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsDstateNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.DstateColumn)
        End Function

        Public Sub SetDstateNull()
            Me(Me.tableVW_CUSTOMERDTL.DstateColumn) = Convert.DBNull
        End Sub

        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.PinColumn)
        End Function

        Public Sub SetPinNull()
            Me(Me.tableVW_CUSTOMERDTL.PinColumn) = Convert.DBNull
        End Sub

        Public Function IsDpinNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.DpinColumn)
        End Function

        Public Sub SetDpinNull()
            Me(Me.tableVW_CUSTOMERDTL.DpinColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tableVW_CUSTOMERDTL.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tableVW_CUSTOMERDTL.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tableVW_CUSTOMERDTL.companycodeColumn) = Convert.DBNull
        End Sub

        Public Function IsPlacedOrdersNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.PlacedOrdersColumn)
        End Function

        Public Sub SetPlacedOrdersNull()
            Me(Me.tableVW_CUSTOMERDTL.PlacedOrdersColumn) = Convert.DBNull
        End Sub

        Public Function IsCancelledOrdersNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.CancelledOrdersColumn)
        End Function

        Public Sub SetCancelledOrdersNull()
            Me(Me.tableVW_CUSTOMERDTL.CancelledOrdersColumn) = Convert.DBNull
        End Sub

        Public Function IsSalesNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERDTL.SalesColumn)
        End Function

        Public Sub SetSalesNull()
            Me(Me.tableVW_CUSTOMERDTL.SalesColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VW_CUSTOMERDTLRowChangeEvent
        Inherits EventArgs

        Private eventRow As VW_CUSTOMERDTLRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As VW_CUSTOMERDTLRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VW_CUSTOMERDTLRow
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
