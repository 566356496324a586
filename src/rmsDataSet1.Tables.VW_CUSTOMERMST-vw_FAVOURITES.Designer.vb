Partial Public Class rmsDataSet1
    Inherits DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VW_CUSTOMERMSTDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columnCUSTOMERID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnPh1 As DataColumn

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

        Private columnPin As DataColumn

        Private columnDaddressline1 As DataColumn

        Private columnDaddressline2 As DataColumn

        Private columnDaddressline3 As DataColumn

        Private columnDcity As DataColumn

        Private columnDdistrict As DataColumn

        Private columnDstate As DataColumn

        Private columnDpin As DataColumn

        Private columnRemark As DataColumn

        Private columnFlag As DataColumn

        Private columnloccode As DataColumn

        Private columncompanycode As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VW_CUSTOMERMST"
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

        Public ReadOnly Property Ph1Column() As DataColumn
            Get
                Return Me.columnPh1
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

        Public ReadOnly Property PinColumn() As DataColumn
            Get
                Return Me.columnPin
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

        Public ReadOnly Property companycodeColumn() As DataColumn
            Get
                Return Me.columncompanycode
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VW_CUSTOMERMSTRow
            Get
                Return CType(Me.Rows(index),VW_CUSTOMERMSTRow)
            End Get
        End Property

        Public Event VW_CUSTOMERMSTRowChanging As VW_CUSTOMERMSTRowChangeEventHandler

        Public Event VW_CUSTOMERMSTRowChanged As VW_CUSTOMERMSTRowChangeEventHandler

        Public Event VW_CUSTOMERMSTRowDeleting As VW_CUSTOMERMSTRowChangeEventHandler

        Public Event VW_CUSTOMERMSTRowDeleted As VW_CUSTOMERMSTRowChangeEventHandler

        Public Overloads Sub AddVW_CUSTOMERMSTRow(ByVal row As VW_CUSTOMERMSTRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVW_CUSTOMERMSTRow(ByVal CUSTOMERID As Decimal, ByVal CustomerName As String, ByVal Ph1 As String, ByVal ph2 As String, ByVal ph3 As String, ByVal ph4 As String, ByVal ph5 As String, ByVal Addressline1 As String, ByVal Addressline2 As String, ByVal Addressline3 As String, ByVal City As String, ByVal District As String, ByVal State As String, ByVal Pin As String, ByVal Daddressline1 As String, ByVal Daddressline2 As String, ByVal Daddressline3 As String, ByVal Dcity As String, ByVal Ddistrict As String, ByVal Dstate As String, ByVal Dpin As String, ByVal Remark As String, ByVal Flag As Decimal, ByVal loccode As String, ByVal companycode As String) As VW_CUSTOMERMSTRow
            Dim rowVW_CUSTOMERMSTRow As VW_CUSTOMERMSTRow = CType(Me.NewRow,VW_CUSTOMERMSTRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMERID, CustomerName, Ph1, ph2, ph3, ph4, ph5, Addressline1, Addressline2, Addressline3, City, District, State, Pin, Daddressline1, Daddressline2, Daddressline3, Dcity, Ddistrict, Dstate, Dpin, Remark, Flag, loccode, companycode}
            rowVW_CUSTOMERMSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVW_CUSTOMERMSTRow)
            Return rowVW_CUSTOMERMSTRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As VW_CUSTOMERMSTDataTable = CType(MyBase.Clone,VW_CUSTOMERMSTDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New VW_CUSTOMERMSTDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCUSTOMERID = MyBase.Columns("CUSTOMERID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnPh1 = MyBase.Columns("Ph1")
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
            Me.columnPin = MyBase.Columns("Pin")
            Me.columnDaddressline1 = MyBase.Columns("Daddressline1")
            Me.columnDaddressline2 = MyBase.Columns("Daddressline2")
            Me.columnDaddressline3 = MyBase.Columns("Daddressline3")
            Me.columnDcity = MyBase.Columns("Dcity")
            Me.columnDdistrict = MyBase.Columns("Ddistrict")
            Me.columnDstate = MyBase.Columns("Dstate")
            Me.columnDpin = MyBase.Columns("Dpin")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnloccode = MyBase.Columns("loccode")
            Me.columncompanycode = MyBase.Columns("companycode")
        End Sub

        Private Sub InitClass()
            Me.columnCUSTOMERID = New DataColumn("CUSTOMERID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnPh1 = New DataColumn("Ph1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPh1)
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
            Me.columnPin = New DataColumn("Pin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPin)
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
            Me.columnDpin = New DataColumn("Dpin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDpin)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnFlag = New DataColumn("Flag", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnloccode = New DataColumn("loccode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnloccode)
            Me.columncompanycode = New DataColumn("companycode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncompanycode)
            Me.columnCUSTOMERID.AllowDBNull = false
        End Sub

        Public Function NewVW_CUSTOMERMSTRow() As VW_CUSTOMERMSTRow
            Return CType(Me.NewRow,VW_CUSTOMERMSTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New VW_CUSTOMERMSTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(VW_CUSTOMERMSTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VW_CUSTOMERMSTRowChanged(Me, New VW_CUSTOMERMSTRowChangeEvent(CType(e.Row,VW_CUSTOMERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VW_CUSTOMERMSTRowChanging(Me, New VW_CUSTOMERMSTRowChangeEvent(CType(e.Row,VW_CUSTOMERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VW_CUSTOMERMSTRowDeleted(Me, New VW_CUSTOMERMSTRowChangeEvent(CType(e.Row,VW_CUSTOMERMSTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VW_CUSTOMERMSTRowDeleting(Me, New VW_CUSTOMERMSTRowChangeEvent(CType(e.Row,VW_CUSTOMERMSTRow), e.Action))
        End Sub

        Public Sub RemoveVW_CUSTOMERMSTRow(ByVal row As VW_CUSTOMERMSTRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "VW_CUSTOMERMSTDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VW_CUSTOMERMSTRow
        Inherits DataRow

        Private tableVW_CUSTOMERMST As VW_CUSTOMERMSTDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableVW_CUSTOMERMST = CType(Me.Table,VW_CUSTOMERMSTDataTable)
        End Sub

        Public Property CUSTOMERID() As Decimal
            Get
                Return CType(Me(Me.tableVW_CUSTOMERMST.CUSTOMERIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.CUSTOMERIDColumn) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.CustomerNameColumn) = value
            End Set
        End Property

        Public Property Ph1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Ph1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ph1' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Ph1Column) = value
            End Set
        End Property

        Public Property ph2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.ph2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph2' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.ph2Column) = value
            End Set
        End Property

        Public Property ph3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.ph3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph3' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.ph3Column) = value
            End Set
        End Property

        Public Property ph4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.ph4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph4' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.ph4Column) = value
            End Set
        End Property

        Public Property ph5() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.ph5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ph5' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.ph5Column) = value
            End Set
        End Property

        Public Property Addressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Addressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline1' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Addressline1Column) = value
            End Set
        End Property

        Public Property Addressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Addressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline2' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Addressline2Column) = value
            End Set
        End Property

        Public Property Addressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Addressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Addressline3' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Addressline3Column) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.CityColumn) = value
            End Set
        End Property

        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.DistrictColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'District' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.DistrictColumn) = value
            End Set
        End Property

        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.StateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.StateColumn) = value
            End Set
        End Property

        Public Property Pin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.PinColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Pin' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.PinColumn) = value
            End Set
        End Property

        Public Property Daddressline1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Daddressline1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline1' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Daddressline1Column) = value
            End Set
        End Property

        Public Property Daddressline2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Daddressline2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline2' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Daddressline2Column) = value
            End Set
        End Property

        Public Property Daddressline3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.Daddressline3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Daddressline3' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.Daddressline3Column) = value
            End Set
        End Property

        Public Property Dcity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.DcityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dcity' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.DcityColumn) = value
            End Set
        End Property

        Public Property Ddistrict() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.DdistrictColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Ddistrict' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.DdistrictColumn) = value
            End Set
        End Property

        Public Property Dstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.DstateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dstate' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.DstateColumn) = value
            End Set
        End Property

        Public Property Dpin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.DpinColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dpin' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.DpinColumn) = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.RemarkColumn) = value
            End Set
        End Property

        Public Property Flag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.FlagColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Flag' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.FlagColumn) = value
            End Set
        End Property

        Public Property loccode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.loccodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'loccode' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.loccodeColumn) = value
            End Set
        End Property

        Public Property companycode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVW_CUSTOMERMST.companycodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'companycode' in table 'VW_CUSTOMERMST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVW_CUSTOMERMST.companycodeColumn) = value
            End Set
        End Property

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tableVW_CUSTOMERMST.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Ph1Column)
        End Function

        Public Sub SetPh1Null()
            Me(Me.tableVW_CUSTOMERMST.Ph1Column) = Convert.DBNull
        End Sub

        Public Function Isph2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.ph2Column)
        End Function

        Public Sub Setph2Null()
            Me(Me.tableVW_CUSTOMERMST.ph2Column) = Convert.DBNull
        End Sub

        Public Function Isph3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.ph3Column)
        End Function

        Public Sub Setph3Null()
            Me(Me.tableVW_CUSTOMERMST.ph3Column) = Convert.DBNull
        End Sub

        Public Function Isph4Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.ph4Column)
        End Function

        Public Sub Setph4Null()
            Me(Me.tableVW_CUSTOMERMST.ph4Column) = Convert.DBNull
        End Sub

        Public Function Isph5Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.ph5Column)
        End Function

        Public Sub Setph5Null()
            Me(Me.tableVW_CUSTOMERMST.ph5Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Addressline1Column)
        End Function

        Public Sub SetAddressline1Null()
            Me(Me.tableVW_CUSTOMERMST.Addressline1Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Addressline2Column)
        End Function

        Public Sub SetAddressline2Null()
            Me(Me.tableVW_CUSTOMERMST.Addressline2Column) = Convert.DBNull
        End Sub

        Public Function IsAddressline3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Addressline3Column)
        End Function

        Public Sub SetAddressline3Null()
            Me(Me.tableVW_CUSTOMERMST.Addressline3Column) = Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tableVW_CUSTOMERMST.CityColumn) = Convert.DBNull
        End Sub

        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.DistrictColumn)
        End Function

        Public Sub SetDistrictNull()
            Me(Me.tableVW_CUSTOMERMST.DistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.StateColumn)
        End Function

        Public Sub SetStateNull()
            Me(Me.tableVW_CUSTOMERMST.StateColumn) = Convert.DBNull
        End Sub

        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.PinColumn)
        End Function

        Public Sub SetPinNull()
            Me(Me.tableVW_CUSTOMERMST.PinColumn) = Convert.DBNull
        End Sub

        Public Function IsDaddressline1Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Daddressline1Column)
        End Function

        Public Sub SetDaddressline1Null()
            Me(Me.tableVW_CUSTOMERMST.Daddressline1Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline2Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Daddressline2Column)
        End Function

        Public Sub SetDaddressline2Null()
            Me(Me.tableVW_CUSTOMERMST.Daddressline2Column) = Convert.DBNull
        End Sub

        Public Function IsDaddressline3Null() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.Daddressline3Column)
        End Function

        Public Sub SetDaddressline3Null()
            Me(Me.tableVW_CUSTOMERMST.Daddressline3Column) = Convert.DBNull
        End Sub

        Public Function IsDcityNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.DcityColumn)
        End Function

        Public Sub SetDcityNull()
            Me(Me.tableVW_CUSTOMERMST.DcityColumn) = Convert.DBNull
        End Sub

        Public Function IsDdistrictNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.DdistrictColumn)
        End Function

        Public Sub SetDdistrictNull()
            Me(Me.tableVW_CUSTOMERMST.DdistrictColumn) = Convert.DBNull
        End Sub

        Public Function IsDstateNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.DstateColumn)
        End Function

        Public Sub SetDstateNull()
            Me(Me.tableVW_CUSTOMERMST.DstateColumn) = Convert.DBNull
        End Sub

        Public Function IsDpinNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.DpinColumn)
        End Function

        Public Sub SetDpinNull()
            Me(Me.tableVW_CUSTOMERMST.DpinColumn) = Convert.DBNull
        End Sub

        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.RemarkColumn)
        End Function

        Public Sub SetRemarkNull()
            Me(Me.tableVW_CUSTOMERMST.RemarkColumn) = Convert.DBNull
        End Sub

        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.FlagColumn)
        End Function

        Public Sub SetFlagNull()
            Me(Me.tableVW_CUSTOMERMST.FlagColumn) = Convert.DBNull
        End Sub

        Public Function IsloccodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.loccodeColumn)
        End Function

        Public Sub SetloccodeNull()
            Me(Me.tableVW_CUSTOMERMST.loccodeColumn) = Convert.DBNull
        End Sub

        Public Function IscompanycodeNull() As Boolean
            Return Me.IsNull(Me.tableVW_CUSTOMERMST.companycodeColumn)
        End Function

        Public Sub SetcompanycodeNull()
            Me(Me.tableVW_CUSTOMERMST.companycodeColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VW_CUSTOMERMSTRowChangeEvent
        Inherits EventArgs

        Private eventRow As VW_CUSTOMERMSTRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As VW_CUSTOMERMSTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VW_CUSTOMERMSTRow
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
    Public Class vw_customersaccbalanceDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncustomerID As DataColumn

        Private columnCustomerName As DataColumn

        Private columnbalance As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_customersaccbalance"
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

        Public ReadOnly Property CustomerNameColumn() As DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property

        Public ReadOnly Property balanceColumn() As DataColumn
            Get
                Return Me.columnbalance
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_customersaccbalanceRow
            Get
                Return CType(Me.Rows(index),vw_customersaccbalanceRow)
            End Get
        End Property

        Public Event vw_customersaccbalanceRowChanging As vw_customersaccbalanceRowChangeEventHandler

        Public Event vw_customersaccbalanceRowChanged As vw_customersaccbalanceRowChangeEventHandler

        Public Event vw_customersaccbalanceRowDeleting As vw_customersaccbalanceRowChangeEventHandler

        Public Event vw_customersaccbalanceRowDeleted As vw_customersaccbalanceRowChangeEventHandler

        Public Overloads Sub Addvw_customersaccbalanceRow(ByVal row As vw_customersaccbalanceRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_customersaccbalanceRow(ByVal customerID As Decimal, ByVal CustomerName As String, ByVal balance As Decimal) As vw_customersaccbalanceRow
            Dim rowvw_customersaccbalanceRow As vw_customersaccbalanceRow = CType(Me.NewRow,vw_customersaccbalanceRow)
            Dim columnValuesArray() As Object = New Object() {customerID, CustomerName, balance}
            rowvw_customersaccbalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_customersaccbalanceRow)
            Return rowvw_customersaccbalanceRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_customersaccbalanceDataTable = CType(MyBase.Clone,vw_customersaccbalanceDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_customersaccbalanceDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnbalance = MyBase.Columns("balance")
        End Sub

        Private Sub InitClass()
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnCustomerName = New DataColumn("CustomerName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnbalance = New DataColumn("balance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance)
            Me.columncustomerID.AllowDBNull = false
        End Sub

        Public Function Newvw_customersaccbalanceRow() As vw_customersaccbalanceRow
            Return CType(Me.NewRow,vw_customersaccbalanceRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_customersaccbalanceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_customersaccbalanceRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_customersaccbalanceRowChanged(Me, New vw_customersaccbalanceRowChangeEvent(CType(e.Row,vw_customersaccbalanceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_customersaccbalanceRowChanging(Me, New vw_customersaccbalanceRowChangeEvent(CType(e.Row,vw_customersaccbalanceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_customersaccbalanceRowDeleted(Me, New vw_customersaccbalanceRowChangeEvent(CType(e.Row,vw_customersaccbalanceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_customersaccbalanceRowDeleting(Me, New vw_customersaccbalanceRowChangeEvent(CType(e.Row,vw_customersaccbalanceRow), e.Action))
        End Sub

        Public Sub Removevw_customersaccbalanceRow(ByVal row As vw_customersaccbalanceRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_customersaccbalanceDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_customersaccbalanceRow
        Inherits DataRow

        Private tablevw_customersaccbalance As vw_customersaccbalanceDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_customersaccbalance = CType(Me.Table,vw_customersaccbalanceDataTable)
        End Sub

        Public Property customerID() As Decimal
            Get
                Return CType(Me(Me.tablevw_customersaccbalance.customerIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablevw_customersaccbalance.customerIDColumn) = value
            End Set
        End Property

        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_customersaccbalance.CustomerNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustomerName' in table 'vw_customersaccbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_customersaccbalance.CustomerNameColumn) = value
            End Set
        End Property

        Public Property balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_customersaccbalance.balanceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'balance' in table 'vw_customersaccbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_customersaccbalance.balanceColumn) = value
            End Set
        End Property

        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_customersaccbalance.CustomerNameColumn)
        End Function

        Public Sub SetCustomerNameNull()
            Me(Me.tablevw_customersaccbalance.CustomerNameColumn) = Convert.DBNull
        End Sub

        Public Function IsbalanceNull() As Boolean
            Return Me.IsNull(Me.tablevw_customersaccbalance.balanceColumn)
        End Function

        Public Sub SetbalanceNull()
            Me(Me.tablevw_customersaccbalance.balanceColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_customersaccbalanceRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_customersaccbalanceRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_customersaccbalanceRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_customersaccbalanceRow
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
    Public Class vw_FAVOURITESDataTable
        Inherits DataTable
        Implements IEnumerable

        Private columncustomerID As DataColumn

        Private columnProductcode As DataColumn

        Private columnProductName As DataColumn

        Private columnQty As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vw_FAVOURITES"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_FAVOURITESRow
            Get
                Return CType(Me.Rows(index),vw_FAVOURITESRow)
            End Get
        End Property

        Public Event vw_FAVOURITESRowChanging As vw_FAVOURITESRowChangeEventHandler

        Public Event vw_FAVOURITESRowChanged As vw_FAVOURITESRowChangeEventHandler

        Public Event vw_FAVOURITESRowDeleting As vw_FAVOURITESRowChangeEventHandler

        Public Event vw_FAVOURITESRowDeleted As vw_FAVOURITESRowChangeEventHandler

        Public Overloads Sub Addvw_FAVOURITESRow(ByVal row As vw_FAVOURITESRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function Addvw_FAVOURITESRow(ByVal customerID As Decimal, ByVal Productcode As Decimal, ByVal ProductName As String, ByVal Qty As Decimal) As vw_FAVOURITESRow
            Dim rowvw_FAVOURITESRow As vw_FAVOURITESRow = CType(Me.NewRow,vw_FAVOURITESRow)
            Dim columnValuesArray() As Object = New Object() {customerID, Productcode, ProductName, Qty}
            rowvw_FAVOURITESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_FAVOURITESRow)
            Return rowvw_FAVOURITESRow
        End Function

        Public Overridable Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As vw_FAVOURITESDataTable = CType(MyBase.Clone,vw_FAVOURITESDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New vw_FAVOURITESDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncustomerID = MyBase.Columns("customerID")
            Me.columnProductcode = MyBase.Columns("Productcode")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnQty = MyBase.Columns("Qty")
        End Sub

        Private Sub InitClass()
            Me.columncustomerID = New DataColumn("customerID", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerID)
            Me.columnProductcode = New DataColumn("Productcode", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductcode)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnQty = New DataColumn("Qty", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
        End Sub

        Public Function Newvw_FAVOURITESRow() As vw_FAVOURITESRow
            Return CType(Me.NewRow,vw_FAVOURITESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New vw_FAVOURITESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(vw_FAVOURITESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_FAVOURITESRowChanged(Me, New vw_FAVOURITESRowChangeEvent(CType(e.Row,vw_FAVOURITESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_FAVOURITESRowChanging(Me, New vw_FAVOURITESRowChangeEvent(CType(e.Row,vw_FAVOURITESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_FAVOURITESRowDeleted(Me, New vw_FAVOURITESRowChangeEvent(CType(e.Row,vw_FAVOURITESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_FAVOURITESRowDeleting(Me, New vw_FAVOURITESRowChangeEvent(CType(e.Row,vw_FAVOURITESRow), e.Action))
        End Sub

        Public Sub Removevw_FAVOURITESRow(ByVal row As vw_FAVOURITESRow)
            Me.Rows.Remove(row)
        End Sub

        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Return rmsDataSet1.TypedTableSchema(xs, "vw_FAVOURITESDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vw_FAVOURITESRow
        Inherits DataRow

        Private tablevw_FAVOURITES As vw_FAVOURITESDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_FAVOURITES = CType(Me.Table,vw_FAVOURITESDataTable)
        End Sub

        Public Property customerID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_FAVOURITES.customerIDColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'customerID' in table 'vw_FAVOURITES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_FAVOURITES.customerIDColumn) = value
            End Set
        End Property

        Public Property Productcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_FAVOURITES.ProductcodeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Productcode' in table 'vw_FAVOURITES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_FAVOURITES.ProductcodeColumn) = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_FAVOURITES.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'vw_FAVOURITES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_FAVOURITES.ProductNameColumn) = value
            End Set
        End Property

        Public Property Qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevw_FAVOURITES.QtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Qty' in table 'vw_FAVOURITES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_FAVOURITES.QtyColumn) = value
            End Set
        End Property

        Public Function IscustomerIDNull() As Boolean
            Return Me.IsNull(Me.tablevw_FAVOURITES.customerIDColumn)
        End Function

        Public Sub SetcustomerIDNull()
            Me(Me.tablevw_FAVOURITES.customerIDColumn) = Convert.DBNull
        End Sub

        Public Function IsProductcodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_FAVOURITES.ProductcodeColumn)
        End Function

        Public Sub SetProductcodeNull()
            Me(Me.tablevw_FAVOURITES.ProductcodeColumn) = Convert.DBNull
        End Sub

        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_FAVOURITES.ProductNameColumn)
        End Function

        Public Sub SetProductNameNull()
            Me(Me.tablevw_FAVOURITES.ProductNameColumn) = Convert.DBNull
        End Sub

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablevw_FAVOURITES.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablevw_FAVOURITES.QtyColumn) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vw_FAVOURITESRowChangeEvent
        Inherits EventArgs

        Private eventRow As vw_FAVOURITESRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As vw_FAVOURITESRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As vw_FAVOURITESRow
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
