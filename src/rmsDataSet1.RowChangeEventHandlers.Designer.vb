Partial Public Class rmsDataSet1
    Inherits DataSet

    Public ReadOnly Property tblordermst() As tblordermstDataTable
        Get
            Return Me.tabletblordermst
        End Get
    End Property

    Public ReadOnly Property tblpaymode() As tblpaymodeDataTable
        Get
            Return Me.tabletblpaymode
        End Get
    End Property

    Public ReadOnly Property tblphlog() As tblphlogDataTable
        Get
            Return Me.tabletblphlog
        End Get
    End Property

    Public ReadOnly Property tblproductmst() As tblproductmstDataTable
        Get
            Return Me.tabletblproductmst
        End Get
    End Property

    Public ReadOnly Property tblpurchasedtls() As tblpurchasedtlsDataTable
        Get
            Return Me.tabletblpurchasedtls
        End Get
    End Property

    Public ReadOnly Property tblpurchasedtls_DELETED() As tblpurchasedtls_DELETEDDataTable
        Get
            Return Me.tabletblpurchasedtls_DELETED
        End Get
    End Property

    Public ReadOnly Property tblpurchasemst() As tblpurchasemstDataTable
        Get
            Return Me.tabletblpurchasemst
        End Get
    End Property

    Public ReadOnly Property tblpurchasemst_DELETED() As tblpurchasemst_DELETEDDataTable
        Get
            Return Me.tabletblpurchasemst_DELETED
        End Get
    End Property

    Public ReadOnly Property tblseedmst() As tblseedmstDataTable
        Get
            Return Me.tabletblseedmst
        End Get
    End Property

    Public ReadOnly Property tblstockitemmst() As tblstockitemmstDataTable
        Get
            Return Me.tabletblstockitemmst
        End Get
    End Property

    Public ReadOnly Property tblstockledger() As tblstockledgerDataTable
        Get
            Return Me.tabletblstockledger
        End Get
    End Property

    Public ReadOnly Property TBLSUPPLIERMST() As TBLSUPPLIERMSTDataTable
        Get
            Return Me.tableTBLSUPPLIERMST
        End Get
    End Property

    Public ReadOnly Property Tbltaxmst() As TbltaxmstDataTable
        Get
            Return Me.tableTbltaxmst
        End Get
    End Property

    Public ReadOnly Property TBLUSERMST() As TBLUSERMSTDataTable
        Get
            Return Me.tableTBLUSERMST
        End Get
    End Property

    Public ReadOnly Property tblvendormst() As tblvendormstDataTable
        Get
            Return Me.tabletblvendormst
        End Get
    End Property

    Public ReadOnly Property TMP_editTBLORDERDTLS() As TMP_editTBLORDERDTLSDataTable
        Get
            Return Me.tableTMP_editTBLORDERDTLS
        End Get
    End Property

    Public ReadOnly Property TMP_TBLORDERDTLS() As TMP_TBLORDERDTLSDataTable
        Get
            Return Me.tableTMP_TBLORDERDTLS
        End Get
    End Property

    Public ReadOnly Property vw_acc_Billwiseos() As vw_acc_BillwiseosDataTable
        Get
            Return Me.tablevw_acc_Billwiseos
        End Get
    End Property

    Public ReadOnly Property vw_addresspart() As vw_addresspartDataTable
        Get
            Return Me.tablevw_addresspart
        End Get
    End Property

    Public ReadOnly Property vw_billedhist() As vw_billedhistDataTable
        Get
            Return Me.tablevw_billedhist
        End Get
    End Property

    Public ReadOnly Property vw_Billedproducts() As vw_BilledproductsDataTable
        Get
            Return Me.tablevw_Billedproducts
        End Get
    End Property

    Public ReadOnly Property vw_billprinting() As vw_billprintingDataTable
        Get
            Return Me.tablevw_billprinting
        End Get
    End Property

    Public ReadOnly Property VW_CUSTOMERDTL() As VW_CUSTOMERDTLDataTable
        Get
            Return Me.tableVW_CUSTOMERDTL
        End Get
    End Property

    Public ReadOnly Property VW_CUSTOMERMST() As VW_CUSTOMERMSTDataTable
        Get
            Return Me.tableVW_CUSTOMERMST
        End Get
    End Property

    Public ReadOnly Property vw_customersaccbalance() As vw_customersaccbalanceDataTable
        Get
            Return Me.tablevw_customersaccbalance
        End Get
    End Property

    Public ReadOnly Property vw_FAVOURITES() As vw_FAVOURITESDataTable
        Get
            Return Me.tablevw_FAVOURITES
        End Get
    End Property

    Public ReadOnly Property vw_freshhist() As vw_freshhistDataTable
        Get
            Return Me.tablevw_freshhist
        End Get
    End Property

    Public ReadOnly Property vw_invoicelist() As vw_invoicelistDataTable
        Get
            Return Me.tablevw_invoicelist
        End Get
    End Property

    Public ReadOnly Property vw_kotdtls() As vw_kotdtlsDataTable
        Get
            Return Me.tablevw_kotdtls
        End Get
    End Property

    Public ReadOnly Property vw_kotnumbers() As vw_kotnumbersDataTable
        Get
            Return Me.tablevw_kotnumbers
        End Get
    End Property

    Public ReadOnly Property vw_kotprint() As vw_kotprintDataTable
        Get
            Return Me.tablevw_kotprint
        End Get
    End Property

    Public ReadOnly Property VW_LOCTBLS() As VW_LOCTBLSDataTable
        Get
            Return Me.tableVW_LOCTBLS
        End Get
    End Property

    Public ReadOnly Property vw_orders() As vw_ordersDataTable
        Get
            Return Me.tablevw_orders
        End Get
    End Property

    Public ReadOnly Property vw_product() As vw_productDataTable
        Get
            Return Me.tablevw_product
        End Get
    End Property

    Public ReadOnly Property vw_productwiseSales() As vw_productwiseSalesDataTable
        Get
            Return Me.tablevw_productwiseSales
        End Get
    End Property

    Public ReadOnly Property vw_purchasedtls() As vw_purchasedtlsDataTable
        Get
            Return Me.tablevw_purchasedtls
        End Get
    End Property

    Public ReadOnly Property vw_purchaseorderprint() As vw_purchaseorderprintDataTable
        Get
            Return Me.tablevw_purchaseorderprint
        End Get
    End Property

    Public ReadOnly Property vw_purchaseorders() As vw_purchaseordersDataTable
        Get
            Return Me.tablevw_purchaseorders
        End Get
    End Property

    Public ReadOnly Property vw_salesReport() As vw_salesReportDataTable
        Get
            Return Me.tablevw_salesReport
        End Get
    End Property

    Public ReadOnly Property vw_ssr() As vw_ssrDataTable
        Get
            Return Me.tablevw_ssr
        End Get
    End Property

    Public ReadOnly Property vw_stockitems() As vw_stockitemsDataTable
        Get
            Return Me.tablevw_stockitems
        End Get
    End Property

    Public ReadOnly Property vw_tablebooking() As vw_tablebookingDataTable
        Get
            Return Me.tablevw_tablebooking
        End Get
    End Property

    Public ReadOnly Property vw_tblingredidtls() As vw_tblingredidtlsDataTable
        Get
            Return Me.tablevw_tblingredidtls
        End Get
    End Property

    Public ReadOnly Property vw_tblstatus() As vw_tblstatusDataTable
        Get
            Return Me.tablevw_tblstatus
        End Get
    End Property

    Public ReadOnly Property vw_tmporderdtls() As vw_tmporderdtlsDataTable
        Get
            Return Me.tablevw_tmporderdtls
        End Get
    End Property

    Public ReadOnly Property vw_tmporderdtls_EDITMODE() As vw_tmporderdtls_EDITMODEDataTable
        Get
            Return Me.tablevw_tmporderdtls_EDITMODE
        End Get
    End Property

    Public ReadOnly Property vw_topmostcustomers() As vw_topmostcustomersDataTable
        Get
            Return Me.tablevw_topmostcustomers
        End Get
    End Property

    Public ReadOnly Property VW_USERMST() As VW_USERMSTDataTable
        Get
            Return Me.tableVW_USERMST
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As DataSet
        Dim cln As rmsDataSet1 = CType(MyBase.Clone,rmsDataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblkotdtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblkotflow() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblkotmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetbllocmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblloctblmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblorderdtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblordermst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblpaymode() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblphlog() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblproductmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblpurchasedtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblpurchasedtls_DELETED() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblpurchasemst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblpurchasemst_DELETED() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblseedmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblstockitemmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblstockledger() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTBLSUPPLIERMST() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTbltaxmst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTBLUSERMST() As Boolean
        Return false
    End Function

    Private Function ShouldSerializetblvendormst() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTMP_editTBLORDERDTLS() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTMP_TBLORDERDTLS() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_acc_Billwiseos() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_addresspart() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_billedhist() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_Billedproducts() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_billprinting() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeVW_CUSTOMERDTL() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeVW_CUSTOMERMST() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_customersaccbalance() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_FAVOURITES() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_freshhist() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_invoicelist() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_kotdtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_kotnumbers() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_kotprint() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeVW_LOCTBLS() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_orders() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_product() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_productwiseSales() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_purchasedtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_purchaseorderprint() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_purchaseorders() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_salesReport() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_ssr() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_stockitems() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_tablebooking() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_tblingredidtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_tblstatus() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_tmporderdtls() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_tmporderdtls_EDITMODE() As Boolean
        Return false
    End Function

    Private Function ShouldSerializevw_topmostcustomers() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeVW_USERMST() As Boolean
        Return false
    End Function

    Friend Shared Function TypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet, ByVal tableTypeName As String) As Xml.Schema.XmlSchemaComplexType
        Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
        Dim ds As rmsDataSet1 = New rmsDataSet1()
        Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
        any1.Namespace = "http://www.w3.org/2001/XMLSchema"
        any1.MinOccurs = New Decimal(0)
        any1.MaxOccurs = Decimal.MaxValue
        any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
        sequence.Items.Add(any1)
        Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
        any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
        any2.MinOccurs = New Decimal(1)
        any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
        sequence.Items.Add(any2)
        Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
        attribute1.Name = "namespace"
        attribute1.FixedValue = ds.Namespace
        type.Attributes.Add(attribute1)
        Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
        attribute2.Name = "tableTypeName"
        attribute2.FixedValue = tableTypeName
        type.Attributes.Add(attribute2)
        type.Particle = sequence
        Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As IO.MemoryStream = New IO.MemoryStream()
            Dim s2 As IO.MemoryStream = New IO.MemoryStream()
            Try 
                Dim schema As Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As ComponentModel.CollectionChangeEventArgs)
        If (e.Action = ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
        Dim ds As rmsDataSet1 = New rmsDataSet1()
        Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
        Dim any As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As IO.MemoryStream = New IO.MemoryStream()
            Dim s2 As IO.MemoryStream = New IO.MemoryStream()
            Try 
                Dim schema As Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub tblcancelledlogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcancelledlogRowChangeEvent)

    Public Delegate Sub tblcategorymstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcategorymstRowChangeEvent)

    Public Delegate Sub tblcompanymstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcompanymstRowChangeEvent)

    Public Delegate Sub tblcustomermstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcustomermstRowChangeEvent)

    Public Delegate Sub tblcustomersphlogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblcustomersphlogRowChangeEvent)

    Public Delegate Sub TBLDELLOGRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLDELLOGRowChangeEvent)

    Public Delegate Sub tblflagmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblflagmstRowChangeEvent)

    Public Delegate Sub tblingredidtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblingredidtlsRowChangeEvent)

    Public Delegate Sub TBLKITCHENITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKITCHENITEMSRowChangeEvent)

    Public Delegate Sub tblkotdtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblkotdtlsRowChangeEvent)

    Public Delegate Sub tblkotflowRowChangeEventHandler(ByVal sender As Object, ByVal e As tblkotflowRowChangeEvent)

    Public Delegate Sub tblkotmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblkotmstRowChangeEvent)

    Public Delegate Sub tbllocmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tbllocmstRowChangeEvent)

    Public Delegate Sub tblloctblmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblloctblmstRowChangeEvent)

    Public Delegate Sub tblorderdtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblorderdtlsRowChangeEvent)

    Public Delegate Sub tblordermstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblordermstRowChangeEvent)

    Public Delegate Sub tblpaymodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblpaymodeRowChangeEvent)

    Public Delegate Sub tblphlogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblphlogRowChangeEvent)

    Public Delegate Sub tblproductmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblproductmstRowChangeEvent)

    Public Delegate Sub tblpurchasedtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblpurchasedtlsRowChangeEvent)

    Public Delegate Sub tblpurchasedtls_DELETEDRowChangeEventHandler(ByVal sender As Object, ByVal e As tblpurchasedtls_DELETEDRowChangeEvent)

    Public Delegate Sub tblpurchasemstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblpurchasemstRowChangeEvent)

    Public Delegate Sub tblpurchasemst_DELETEDRowChangeEventHandler(ByVal sender As Object, ByVal e As tblpurchasemst_DELETEDRowChangeEvent)

    Public Delegate Sub tblseedmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblseedmstRowChangeEvent)

    Public Delegate Sub tblstockitemmstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblstockitemmstRowChangeEvent)

    Public Delegate Sub tblstockledgerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblstockledgerRowChangeEvent)

    Public Delegate Sub TBLSUPPLIERMSTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSUPPLIERMSTRowChangeEvent)

    Public Delegate Sub TbltaxmstRowChangeEventHandler(ByVal sender As Object, ByVal e As TbltaxmstRowChangeEvent)

    Public Delegate Sub TBLUSERMSTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLUSERMSTRowChangeEvent)

    Public Delegate Sub tblvendormstRowChangeEventHandler(ByVal sender As Object, ByVal e As tblvendormstRowChangeEvent)

    Public Delegate Sub TMP_editTBLORDERDTLSRowChangeEventHandler(ByVal sender As Object, ByVal e As TMP_editTBLORDERDTLSRowChangeEvent)

    Public Delegate Sub TMP_TBLORDERDTLSRowChangeEventHandler(ByVal sender As Object, ByVal e As TMP_TBLORDERDTLSRowChangeEvent)

    Public Delegate Sub vw_acc_BillwiseosRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_acc_BillwiseosRowChangeEvent)

    Public Delegate Sub vw_addresspartRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_addresspartRowChangeEvent)

    Public Delegate Sub vw_billedhistRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_billedhistRowChangeEvent)

    Public Delegate Sub vw_BilledproductsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_BilledproductsRowChangeEvent)

    Public Delegate Sub vw_billprintingRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_billprintingRowChangeEvent)

    Public Delegate Sub VW_CUSTOMERDTLRowChangeEventHandler(ByVal sender As Object, ByVal e As VW_CUSTOMERDTLRowChangeEvent)

    Public Delegate Sub VW_CUSTOMERMSTRowChangeEventHandler(ByVal sender As Object, ByVal e As VW_CUSTOMERMSTRowChangeEvent)

    Public Delegate Sub vw_customersaccbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_customersaccbalanceRowChangeEvent)

    Public Delegate Sub vw_FAVOURITESRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_FAVOURITESRowChangeEvent)

    Public Delegate Sub vw_freshhistRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_freshhistRowChangeEvent)

    Public Delegate Sub vw_invoicelistRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_invoicelistRowChangeEvent)

    Public Delegate Sub vw_kotdtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_kotdtlsRowChangeEvent)

    Public Delegate Sub vw_kotnumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_kotnumbersRowChangeEvent)

    Public Delegate Sub vw_kotprintRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_kotprintRowChangeEvent)

    Public Delegate Sub VW_LOCTBLSRowChangeEventHandler(ByVal sender As Object, ByVal e As VW_LOCTBLSRowChangeEvent)

    Public Delegate Sub vw_ordersRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ordersRowChangeEvent)

    Public Delegate Sub vw_productRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_productRowChangeEvent)

    Public Delegate Sub vw_productwiseSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_productwiseSalesRowChangeEvent)

    Public Delegate Sub vw_purchasedtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_purchasedtlsRowChangeEvent)

    Public Delegate Sub vw_purchaseorderprintRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_purchaseorderprintRowChangeEvent)

    Public Delegate Sub vw_purchaseordersRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_purchaseordersRowChangeEvent)

    Public Delegate Sub vw_salesReportRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_salesReportRowChangeEvent)

    Public Delegate Sub vw_ssrRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_ssrRowChangeEvent)

    Public Delegate Sub vw_stockitemsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_stockitemsRowChangeEvent)

    Public Delegate Sub vw_tablebookingRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_tablebookingRowChangeEvent)

    Public Delegate Sub vw_tblingredidtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_tblingredidtlsRowChangeEvent)

    Public Delegate Sub vw_tblstatusRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_tblstatusRowChangeEvent)

    Public Delegate Sub vw_tmporderdtlsRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_tmporderdtlsRowChangeEvent)

    Public Delegate Sub vw_tmporderdtls_EDITMODERowChangeEventHandler(ByVal sender As Object, ByVal e As vw_tmporderdtls_EDITMODERowChangeEvent)

    Public Delegate Sub vw_topmostcustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_topmostcustomersRowChangeEvent)

    Public Delegate Sub VW_USERMSTRowChangeEventHandler(ByVal sender As Object, ByVal e As VW_USERMSTRowChangeEvent)
End Class
