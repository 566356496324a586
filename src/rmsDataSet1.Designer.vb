'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("rmsDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class rmsDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletblcancelledlog As tblcancelledlogDataTable
    
    Private tabletblcategorymst As tblcategorymstDataTable
    
    Private tabletblcompanymst As tblcompanymstDataTable
    
    Private tabletblcustomermst As tblcustomermstDataTable
    
    Private tabletblcustomersphlog As tblcustomersphlogDataTable
    
    Private tableTBLDELLOG As TBLDELLOGDataTable
    
    Private tabletblflagmst As tblflagmstDataTable
    
    Private tabletblingredidtls As tblingredidtlsDataTable
    
    Private tableTBLKITCHENITEMS As TBLKITCHENITEMSDataTable
    
    Private tabletblkotdtls As tblkotdtlsDataTable
    
    Private tabletblkotflow As tblkotflowDataTable
    
    Private tabletblkotmst As tblkotmstDataTable
    
    Private tabletbllocmst As tbllocmstDataTable
    
    Private tabletblloctblmst As tblloctblmstDataTable
    
    Private tabletblorderdtls As tblorderdtlsDataTable
    
    Private tabletblordermst As tblordermstDataTable
    
    Private tabletblpaymode As tblpaymodeDataTable
    
    Private tabletblphlog As tblphlogDataTable
    
    Private tabletblproductmst As tblproductmstDataTable
    
    Private tabletblpurchasedtls As tblpurchasedtlsDataTable
    
    Private tabletblpurchasedtls_DELETED As tblpurchasedtls_DELETEDDataTable
    
    Private tabletblpurchasemst As tblpurchasemstDataTable
    
    Private tabletblpurchasemst_DELETED As tblpurchasemst_DELETEDDataTable
    
    Private tabletblseedmst As tblseedmstDataTable
    
    Private tabletblstockitemmst As tblstockitemmstDataTable
    
    Private tabletblstockledger As tblstockledgerDataTable
    
    Private tableTBLSUPPLIERMST As TBLSUPPLIERMSTDataTable
    
    Private tableTbltaxmst As TbltaxmstDataTable
    
    Private tableTBLUSERMST As TBLUSERMSTDataTable
    
    Private tabletblvendormst As tblvendormstDataTable
    
    Private tableTMP_editTBLORDERDTLS As TMP_editTBLORDERDTLSDataTable
    
    Private tableTMP_TBLORDERDTLS As TMP_TBLORDERDTLSDataTable
    
    Private tablevw_acc_Billwiseos As vw_acc_BillwiseosDataTable
    
    Private tablevw_addresspart As vw_addresspartDataTable
    
    Private tablevw_billedhist As vw_billedhistDataTable
    
    Private tablevw_Billedproducts As vw_BilledproductsDataTable
    
    Private tablevw_billprinting As vw_billprintingDataTable
    
    Private tableVW_CUSTOMERDTL As VW_CUSTOMERDTLDataTable
    
    Private tableVW_CUSTOMERMST As VW_CUSTOMERMSTDataTable
    
    Private tablevw_customersaccbalance As vw_customersaccbalanceDataTable
    
    Private tablevw_FAVOURITES As vw_FAVOURITESDataTable
    
    Private tablevw_freshhist As vw_freshhistDataTable
    
    Private tablevw_invoicelist As vw_invoicelistDataTable
    
    Private tablevw_kotdtls As vw_kotdtlsDataTable
    
    Private tablevw_kotnumbers As vw_kotnumbersDataTable
    
    Private tablevw_kotprint As vw_kotprintDataTable
    
    Private tableVW_LOCTBLS As VW_LOCTBLSDataTable
    
    Private tablevw_orders As vw_ordersDataTable
    
    Private tablevw_product As vw_productDataTable
    
    Private tablevw_productwiseSales As vw_productwiseSalesDataTable
    
    Private tablevw_purchasedtls As vw_purchasedtlsDataTable
    
    Private tablevw_purchaseorderprint As vw_purchaseorderprintDataTable
    
    Private tablevw_purchaseorders As vw_purchaseordersDataTable
    
    Private tablevw_salesReport As vw_salesReportDataTable
    
    Private tablevw_ssr As vw_ssrDataTable
    
    Private tablevw_stockitems As vw_stockitemsDataTable
    
    Private tablevw_tablebooking As vw_tablebookingDataTable
    
    Private tablevw_tblingredidtls As vw_tblingredidtlsDataTable
    
    Private tablevw_tblstatus As vw_tblstatusDataTable
    
    Private tablevw_tmporderdtls As vw_tmporderdtlsDataTable
    
    Private tablevw_tmporderdtls_EDITMODE As vw_tmporderdtls_EDITMODEDataTable
    
    Private tablevw_topmostcustomers As vw_topmostcustomersDataTable
    
    Private tableVW_USERMST As VW_USERMSTDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblcancelledlog")) Is Nothing) Then
                MyBase.Tables.Add(New tblcancelledlogDataTable(ds.Tables("tblcancelledlog")))
            End If
            If (Not (ds.Tables("tblcategorymst")) Is Nothing) Then
                MyBase.Tables.Add(New tblcategorymstDataTable(ds.Tables("tblcategorymst")))
            End If
            If (Not (ds.Tables("tblcompanymst")) Is Nothing) Then
                MyBase.Tables.Add(New tblcompanymstDataTable(ds.Tables("tblcompanymst")))
            End If
            If (Not (ds.Tables("tblcustomermst")) Is Nothing) Then
                MyBase.Tables.Add(New tblcustomermstDataTable(ds.Tables("tblcustomermst")))
            End If
            If (Not (ds.Tables("tblcustomersphlog")) Is Nothing) Then
                MyBase.Tables.Add(New tblcustomersphlogDataTable(ds.Tables("tblcustomersphlog")))
            End If
            If (Not (ds.Tables("TBLDELLOG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDELLOGDataTable(ds.Tables("TBLDELLOG")))
            End If
            If (Not (ds.Tables("tblflagmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblflagmstDataTable(ds.Tables("tblflagmst")))
            End If
            If (Not (ds.Tables("tblingredidtls")) Is Nothing) Then
                MyBase.Tables.Add(New tblingredidtlsDataTable(ds.Tables("tblingredidtls")))
            End If
            If (Not (ds.Tables("TBLKITCHENITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKITCHENITEMSDataTable(ds.Tables("TBLKITCHENITEMS")))
            End If
            If (Not (ds.Tables("tblkotdtls")) Is Nothing) Then
                MyBase.Tables.Add(New tblkotdtlsDataTable(ds.Tables("tblkotdtls")))
            End If
            If (Not (ds.Tables("tblkotflow")) Is Nothing) Then
                MyBase.Tables.Add(New tblkotflowDataTable(ds.Tables("tblkotflow")))
            End If
            If (Not (ds.Tables("tblkotmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblkotmstDataTable(ds.Tables("tblkotmst")))
            End If
            If (Not (ds.Tables("tbllocmst")) Is Nothing) Then
                MyBase.Tables.Add(New tbllocmstDataTable(ds.Tables("tbllocmst")))
            End If
            If (Not (ds.Tables("tblloctblmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblloctblmstDataTable(ds.Tables("tblloctblmst")))
            End If
            If (Not (ds.Tables("tblorderdtls")) Is Nothing) Then
                MyBase.Tables.Add(New tblorderdtlsDataTable(ds.Tables("tblorderdtls")))
            End If
            If (Not (ds.Tables("tblordermst")) Is Nothing) Then
                MyBase.Tables.Add(New tblordermstDataTable(ds.Tables("tblordermst")))
            End If
            If (Not (ds.Tables("tblpaymode")) Is Nothing) Then
                MyBase.Tables.Add(New tblpaymodeDataTable(ds.Tables("tblpaymode")))
            End If
            If (Not (ds.Tables("tblphlog")) Is Nothing) Then
                MyBase.Tables.Add(New tblphlogDataTable(ds.Tables("tblphlog")))
            End If
            If (Not (ds.Tables("tblproductmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblproductmstDataTable(ds.Tables("tblproductmst")))
            End If
            If (Not (ds.Tables("tblpurchasedtls")) Is Nothing) Then
                MyBase.Tables.Add(New tblpurchasedtlsDataTable(ds.Tables("tblpurchasedtls")))
            End If
            If (Not (ds.Tables("tblpurchasedtls_DELETED")) Is Nothing) Then
                MyBase.Tables.Add(New tblpurchasedtls_DELETEDDataTable(ds.Tables("tblpurchasedtls_DELETED")))
            End If
            If (Not (ds.Tables("tblpurchasemst")) Is Nothing) Then
                MyBase.Tables.Add(New tblpurchasemstDataTable(ds.Tables("tblpurchasemst")))
            End If
            If (Not (ds.Tables("tblpurchasemst_DELETED")) Is Nothing) Then
                MyBase.Tables.Add(New tblpurchasemst_DELETEDDataTable(ds.Tables("tblpurchasemst_DELETED")))
            End If
            If (Not (ds.Tables("tblseedmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblseedmstDataTable(ds.Tables("tblseedmst")))
            End If
            If (Not (ds.Tables("tblstockitemmst")) Is Nothing) Then
                MyBase.Tables.Add(New tblstockitemmstDataTable(ds.Tables("tblstockitemmst")))
            End If
            If (Not (ds.Tables("tblstockledger")) Is Nothing) Then
                MyBase.Tables.Add(New tblstockledgerDataTable(ds.Tables("tblstockledger")))
            End If
            If (Not (ds.Tables("TBLSUPPLIERMST")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSUPPLIERMSTDataTable(ds.Tables("TBLSUPPLIERMST")))
            End If
            If (Not (ds.Tables("Tbltaxmst")) Is Nothing) Then
                MyBase.Tables.Add(New TbltaxmstDataTable(ds.Tables("Tbltaxmst")))
            End If
            If (Not (ds.Tables("TBLUSERMST")) Is Nothing) Then
                MyBase.Tables.Add(New TBLUSERMSTDataTable(ds.Tables("TBLUSERMST")))
            End If
            If (Not (ds.Tables("tblvendormst")) Is Nothing) Then
                MyBase.Tables.Add(New tblvendormstDataTable(ds.Tables("tblvendormst")))
            End If
            If (Not (ds.Tables("TMP_editTBLORDERDTLS")) Is Nothing) Then
                MyBase.Tables.Add(New TMP_editTBLORDERDTLSDataTable(ds.Tables("TMP_editTBLORDERDTLS")))
            End If
            If (Not (ds.Tables("TMP_TBLORDERDTLS")) Is Nothing) Then
                MyBase.Tables.Add(New TMP_TBLORDERDTLSDataTable(ds.Tables("TMP_TBLORDERDTLS")))
            End If
            If (Not (ds.Tables("vw_acc_Billwiseos")) Is Nothing) Then
                MyBase.Tables.Add(New vw_acc_BillwiseosDataTable(ds.Tables("vw_acc_Billwiseos")))
            End If
            If (Not (ds.Tables("vw_addresspart")) Is Nothing) Then
                MyBase.Tables.Add(New vw_addresspartDataTable(ds.Tables("vw_addresspart")))
            End If
            If (Not (ds.Tables("vw_billedhist")) Is Nothing) Then
                MyBase.Tables.Add(New vw_billedhistDataTable(ds.Tables("vw_billedhist")))
            End If
            If (Not (ds.Tables("vw_Billedproducts")) Is Nothing) Then
                MyBase.Tables.Add(New vw_BilledproductsDataTable(ds.Tables("vw_Billedproducts")))
            End If
            If (Not (ds.Tables("vw_billprinting")) Is Nothing) Then
                MyBase.Tables.Add(New vw_billprintingDataTable(ds.Tables("vw_billprinting")))
            End If
            If (Not (ds.Tables("VW_CUSTOMERDTL")) Is Nothing) Then
                MyBase.Tables.Add(New VW_CUSTOMERDTLDataTable(ds.Tables("VW_CUSTOMERDTL")))
            End If
            If (Not (ds.Tables("VW_CUSTOMERMST")) Is Nothing) Then
                MyBase.Tables.Add(New VW_CUSTOMERMSTDataTable(ds.Tables("VW_CUSTOMERMST")))
            End If
            If (Not (ds.Tables("vw_customersaccbalance")) Is Nothing) Then
                MyBase.Tables.Add(New vw_customersaccbalanceDataTable(ds.Tables("vw_customersaccbalance")))
            End If
            If (Not (ds.Tables("vw_FAVOURITES")) Is Nothing) Then
                MyBase.Tables.Add(New vw_FAVOURITESDataTable(ds.Tables("vw_FAVOURITES")))
            End If
            If (Not (ds.Tables("vw_freshhist")) Is Nothing) Then
                MyBase.Tables.Add(New vw_freshhistDataTable(ds.Tables("vw_freshhist")))
            End If
            If (Not (ds.Tables("vw_invoicelist")) Is Nothing) Then
                MyBase.Tables.Add(New vw_invoicelistDataTable(ds.Tables("vw_invoicelist")))
            End If
            If (Not (ds.Tables("vw_kotdtls")) Is Nothing) Then
                MyBase.Tables.Add(New vw_kotdtlsDataTable(ds.Tables("vw_kotdtls")))
            End If
            If (Not (ds.Tables("vw_kotnumbers")) Is Nothing) Then
                MyBase.Tables.Add(New vw_kotnumbersDataTable(ds.Tables("vw_kotnumbers")))
            End If
            If (Not (ds.Tables("vw_kotprint")) Is Nothing) Then
                MyBase.Tables.Add(New vw_kotprintDataTable(ds.Tables("vw_kotprint")))
            End If
            If (Not (ds.Tables("VW_LOCTBLS")) Is Nothing) Then
                MyBase.Tables.Add(New VW_LOCTBLSDataTable(ds.Tables("VW_LOCTBLS")))
            End If
            If (Not (ds.Tables("vw_orders")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ordersDataTable(ds.Tables("vw_orders")))
            End If
            If (Not (ds.Tables("vw_product")) Is Nothing) Then
                MyBase.Tables.Add(New vw_productDataTable(ds.Tables("vw_product")))
            End If
            If (Not (ds.Tables("vw_productwiseSales")) Is Nothing) Then
                MyBase.Tables.Add(New vw_productwiseSalesDataTable(ds.Tables("vw_productwiseSales")))
            End If
            If (Not (ds.Tables("vw_purchasedtls")) Is Nothing) Then
                MyBase.Tables.Add(New vw_purchasedtlsDataTable(ds.Tables("vw_purchasedtls")))
            End If
            If (Not (ds.Tables("vw_purchaseorderprint")) Is Nothing) Then
                MyBase.Tables.Add(New vw_purchaseorderprintDataTable(ds.Tables("vw_purchaseorderprint")))
            End If
            If (Not (ds.Tables("vw_purchaseorders")) Is Nothing) Then
                MyBase.Tables.Add(New vw_purchaseordersDataTable(ds.Tables("vw_purchaseorders")))
            End If
            If (Not (ds.Tables("vw_salesReport")) Is Nothing) Then
                MyBase.Tables.Add(New vw_salesReportDataTable(ds.Tables("vw_salesReport")))
            End If
            If (Not (ds.Tables("vw_ssr")) Is Nothing) Then
                MyBase.Tables.Add(New vw_ssrDataTable(ds.Tables("vw_ssr")))
            End If
            If (Not (ds.Tables("vw_stockitems")) Is Nothing) Then
                MyBase.Tables.Add(New vw_stockitemsDataTable(ds.Tables("vw_stockitems")))
            End If
            If (Not (ds.Tables("vw_tablebooking")) Is Nothing) Then
                MyBase.Tables.Add(New vw_tablebookingDataTable(ds.Tables("vw_tablebooking")))
            End If
            If (Not (ds.Tables("vw_tblingredidtls")) Is Nothing) Then
                MyBase.Tables.Add(New vw_tblingredidtlsDataTable(ds.Tables("vw_tblingredidtls")))
            End If
            If (Not (ds.Tables("vw_tblstatus")) Is Nothing) Then
                MyBase.Tables.Add(New vw_tblstatusDataTable(ds.Tables("vw_tblstatus")))
            End If
            If (Not (ds.Tables("vw_tmporderdtls")) Is Nothing) Then
                MyBase.Tables.Add(New vw_tmporderdtlsDataTable(ds.Tables("vw_tmporderdtls")))
            End If
            If (Not (ds.Tables("vw_tmporderdtls_EDITMODE")) Is Nothing) Then
                MyBase.Tables.Add(New vw_tmporderdtls_EDITMODEDataTable(ds.Tables("vw_tmporderdtls_EDITMODE")))
            End If
            If (Not (ds.Tables("vw_topmostcustomers")) Is Nothing) Then
                MyBase.Tables.Add(New vw_topmostcustomersDataTable(ds.Tables("vw_topmostcustomers")))
            End If
            If (Not (ds.Tables("VW_USERMST")) Is Nothing) Then
                MyBase.Tables.Add(New VW_USERMSTDataTable(ds.Tables("VW_USERMST")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblcancelledlog() As tblcancelledlogDataTable
        Get
            Return Me.tabletblcancelledlog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblcategorymst() As tblcategorymstDataTable
        Get
            Return Me.tabletblcategorymst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblcompanymst() As tblcompanymstDataTable
        Get
            Return Me.tabletblcompanymst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblcustomermst() As tblcustomermstDataTable
        Get
            Return Me.tabletblcustomermst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblcustomersphlog() As tblcustomersphlogDataTable
        Get
            Return Me.tabletblcustomersphlog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLDELLOG() As TBLDELLOGDataTable
        Get
            Return Me.tableTBLDELLOG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblflagmst() As tblflagmstDataTable
        Get
            Return Me.tabletblflagmst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblingredidtls() As tblingredidtlsDataTable
        Get
            Return Me.tabletblingredidtls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBLKITCHENITEMS() As TBLKITCHENITEMSDataTable
        Get
            Return Me.tableTBLKITCHENITEMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblkotdtls() As tblkotdtlsDataTable
        Get
            Return Me.tabletblkotdtls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblkotflow() As tblkotflowDataTable
        Get
            Return Me.tabletblkotflow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblkotmst() As tblkotmstDataTable
        Get
            Return Me.tabletblkotmst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbllocmst() As tbllocmstDataTable
        Get
            Return Me.tabletbllocmst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblloctblmst() As tblloctblmstDataTable
        Get
            Return Me.tabletblloctblmst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblorderdtls() As tblorderdtlsDataTable
        Get
            Return Me.tabletblorderdtls
        End Get
    End Property
    
End Class
