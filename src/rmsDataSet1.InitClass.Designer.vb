Option Strict Off
Option Explicit On

Partial Public Class rmsDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblcancelledlog = CType(MyBase.Tables("tblcancelledlog"),tblcancelledlogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblcancelledlog) Is Nothing) Then
                Me.tabletblcancelledlog.InitVars
            End If
        End If
        Me.tabletblcategorymst = CType(MyBase.Tables("tblcategorymst"),tblcategorymstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblcategorymst) Is Nothing) Then
                Me.tabletblcategorymst.InitVars
            End If
        End If
        Me.tabletblcompanymst = CType(MyBase.Tables("tblcompanymst"),tblcompanymstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblcompanymst) Is Nothing) Then
                Me.tabletblcompanymst.InitVars
            End If
        End If
        Me.tabletblcustomermst = CType(MyBase.Tables("tblcustomermst"),tblcustomermstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblcustomermst) Is Nothing) Then
                Me.tabletblcustomermst.InitVars
            End If
        End If
        Me.tabletblcustomersphlog = CType(MyBase.Tables("tblcustomersphlog"),tblcustomersphlogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblcustomersphlog) Is Nothing) Then
                Me.tabletblcustomersphlog.InitVars
            End If
        End If
        Me.tableTBLDELLOG = CType(MyBase.Tables("TBLDELLOG"),TBLDELLOGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDELLOG) Is Nothing) Then
                Me.tableTBLDELLOG.InitVars
            End If
        End If
        Me.tabletblflagmst = CType(MyBase.Tables("tblflagmst"),tblflagmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblflagmst) Is Nothing) Then
                Me.tabletblflagmst.InitVars
            End If
        End If
        Me.tabletblingredidtls = CType(MyBase.Tables("tblingredidtls"),tblingredidtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblingredidtls) Is Nothing) Then
                Me.tabletblingredidtls.InitVars
            End If
        End If
        Me.tableTBLKITCHENITEMS = CType(MyBase.Tables("TBLKITCHENITEMS"),TBLKITCHENITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKITCHENITEMS) Is Nothing) Then
                Me.tableTBLKITCHENITEMS.InitVars
            End If
        End If
        Me.tabletblkotdtls = CType(MyBase.Tables("tblkotdtls"),tblkotdtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblkotdtls) Is Nothing) Then
                Me.tabletblkotdtls.InitVars
            End If
        End If
        Me.tabletblkotflow = CType(MyBase.Tables("tblkotflow"),tblkotflowDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblkotflow) Is Nothing) Then
                Me.tabletblkotflow.InitVars
            End If
        End If
        Me.tabletblkotmst = CType(MyBase.Tables("tblkotmst"),tblkotmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblkotmst) Is Nothing) Then
                Me.tabletblkotmst.InitVars
            End If
        End If
        Me.tabletbllocmst = CType(MyBase.Tables("tbllocmst"),tbllocmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbllocmst) Is Nothing) Then
                Me.tabletbllocmst.InitVars
            End If
        End If
        Me.tabletblloctblmst = CType(MyBase.Tables("tblloctblmst"),tblloctblmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblloctblmst) Is Nothing) Then
                Me.tabletblloctblmst.InitVars
            End If
        End If
        Me.tabletblorderdtls = CType(MyBase.Tables("tblorderdtls"),tblorderdtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblorderdtls) Is Nothing) Then
                Me.tabletblorderdtls.InitVars
            End If
        End If
        Me.tabletblordermst = CType(MyBase.Tables("tblordermst"),tblordermstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblordermst) Is Nothing) Then
                Me.tabletblordermst.InitVars
            End If
        End If
        Me.tabletblpaymode = CType(MyBase.Tables("tblpaymode"),tblpaymodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpaymode) Is Nothing) Then
                Me.tabletblpaymode.InitVars
            End If
        End If
        Me.tabletblphlog = CType(MyBase.Tables("tblphlog"),tblphlogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblphlog) Is Nothing) Then
                Me.tabletblphlog.InitVars
            End If
        End If
        Me.tabletblproductmst = CType(MyBase.Tables("tblproductmst"),tblproductmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblproductmst) Is Nothing) Then
                Me.tabletblproductmst.InitVars
            End If
        End If
        Me.tabletblpurchasedtls = CType(MyBase.Tables("tblpurchasedtls"),tblpurchasedtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpurchasedtls) Is Nothing) Then
                Me.tabletblpurchasedtls.InitVars
            End If
        End If
        Me.tabletblpurchasedtls_DELETED = CType(MyBase.Tables("tblpurchasedtls_DELETED"),tblpurchasedtls_DELETEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpurchasedtls_DELETED) Is Nothing) Then
                Me.tabletblpurchasedtls_DELETED.InitVars
            End If
        End If
        Me.tabletblpurchasemst = CType(MyBase.Tables("tblpurchasemst"),tblpurchasemstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpurchasemst) Is Nothing) Then
                Me.tabletblpurchasemst.InitVars
            End If
        End If
        Me.tabletblpurchasemst_DELETED = CType(MyBase.Tables("tblpurchasemst_DELETED"),tblpurchasemst_DELETEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblpurchasemst_DELETED) Is Nothing) Then
                Me.tabletblpurchasemst_DELETED.InitVars
            End If
        End If
        Me.tabletblseedmst = CType(MyBase.Tables("tblseedmst"),tblseedmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblseedmst) Is Nothing) Then
                Me.tabletblseedmst.InitVars
            End If
        End If
        Me.tabletblstockitemmst = CType(MyBase.Tables("tblstockitemmst"),tblstockitemmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblstockitemmst) Is Nothing) Then
                Me.tabletblstockitemmst.InitVars
            End If
        End If
        Me.tabletblstockledger = CType(MyBase.Tables("tblstockledger"),tblstockledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblstockledger) Is Nothing) Then
                Me.tabletblstockledger.InitVars
            End If
        End If
        Me.tableTBLSUPPLIERMST = CType(MyBase.Tables("TBLSUPPLIERMST"),TBLSUPPLIERMSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSUPPLIERMST) Is Nothing) Then
                Me.tableTBLSUPPLIERMST.InitVars
            End If
        End If
        Me.tableTbltaxmst = CType(MyBase.Tables("Tbltaxmst"),TbltaxmstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbltaxmst) Is Nothing) Then
                Me.tableTbltaxmst.InitVars
            End If
        End If
        Me.tableTBLUSERMST = CType(MyBase.Tables("TBLUSERMST"),TBLUSERMSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLUSERMST) Is Nothing) Then
                Me.tableTBLUSERMST.InitVars
            End If
        End If
        Me.tabletblvendormst = CType(MyBase.Tables("tblvendormst"),tblvendormstDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblvendormst) Is Nothing) Then
                Me.tabletblvendormst.InitVars
            End If
        End If
        Me.tableTMP_editTBLORDERDTLS = CType(MyBase.Tables("TMP_editTBLORDERDTLS"),TMP_editTBLORDERDTLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTMP_editTBLORDERDTLS) Is Nothing) Then
                Me.tableTMP_editTBLORDERDTLS.InitVars
            End If
        End If
        Me.tableTMP_TBLORDERDTLS = CType(MyBase.Tables("TMP_TBLORDERDTLS"),TMP_TBLORDERDTLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTMP_TBLORDERDTLS) Is Nothing) Then
                Me.tableTMP_TBLORDERDTLS.InitVars
            End If
        End If
        Me.tablevw_acc_Billwiseos = CType(MyBase.Tables("vw_acc_Billwiseos"),vw_acc_BillwiseosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_acc_Billwiseos) Is Nothing) Then
                Me.tablevw_acc_Billwiseos.InitVars
            End If
        End If
        Me.tablevw_addresspart = CType(MyBase.Tables("vw_addresspart"),vw_addresspartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_addresspart) Is Nothing) Then
                Me.tablevw_addresspart.InitVars
            End If
        End If
        Me.tablevw_billedhist = CType(MyBase.Tables("vw_billedhist"),vw_billedhistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_billedhist) Is Nothing) Then
                Me.tablevw_billedhist.InitVars
            End If
        End If
        Me.tablevw_Billedproducts = CType(MyBase.Tables("vw_Billedproducts"),vw_BilledproductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_Billedproducts) Is Nothing) Then
                Me.tablevw_Billedproducts.InitVars
            End If
        End If
        Me.tablevw_billprinting = CType(MyBase.Tables("vw_billprinting"),vw_billprintingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_billprinting) Is Nothing) Then
                Me.tablevw_billprinting.InitVars
            End If
        End If
        Me.tableVW_CUSTOMERDTL = CType(MyBase.Tables("VW_CUSTOMERDTL"),VW_CUSTOMERDTLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVW_CUSTOMERDTL) Is Nothing) Then
                Me.tableVW_CUSTOMERDTL.InitVars
            End If
        End If
        Me.tableVW_CUSTOMERMST = CType(MyBase.Tables("VW_CUSTOMERMST"),VW_CUSTOMERMSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVW_CUSTOMERMST) Is Nothing) Then
                Me.tableVW_CUSTOMERMST.InitVars
            End If
        End If
        Me.tablevw_customersaccbalance = CType(MyBase.Tables("vw_customersaccbalance"),vw_customersaccbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_customersaccbalance) Is Nothing) Then
                Me.tablevw_customersaccbalance.InitVars
            End If
        End If
        Me.tablevw_FAVOURITES = CType(MyBase.Tables("vw_FAVOURITES"),vw_FAVOURITESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_FAVOURITES) Is Nothing) Then
                Me.tablevw_FAVOURITES.InitVars
            End If
        End If
        Me.tablevw_freshhist = CType(MyBase.Tables("vw_freshhist"),vw_freshhistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_freshhist) Is Nothing) Then
                Me.tablevw_freshhist.InitVars
            End If
        End If
        Me.tablevw_invoicelist = CType(MyBase.Tables("vw_invoicelist"),vw_invoicelistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_invoicelist) Is Nothing) Then
                Me.tablevw_invoicelist.InitVars
            End If
        End If
        Me.tablevw_kotdtls = CType(MyBase.Tables("vw_kotdtls"),vw_kotdtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_kotdtls) Is Nothing) Then
                Me.tablevw_kotdtls.InitVars
            End If
        End If
        Me.tablevw_kotnumbers = CType(MyBase.Tables("vw_kotnumbers"),vw_kotnumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_kotnumbers) Is Nothing) Then
                Me.tablevw_kotnumbers.InitVars
            End If
        End If
        Me.tablevw_kotprint = CType(MyBase.Tables("vw_kotprint"),vw_kotprintDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_kotprint) Is Nothing) Then
                Me.tablevw_kotprint.InitVars
            End If
        End If
        Me.tableVW_LOCTBLS = CType(MyBase.Tables("VW_LOCTBLS"),VW_LOCTBLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVW_LOCTBLS) Is Nothing) Then
                Me.tableVW_LOCTBLS.InitVars
            End If
        End If
        Me.tablevw_orders = CType(MyBase.Tables("vw_orders"),vw_ordersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_orders) Is Nothing) Then
                Me.tablevw_orders.InitVars
            End If
        End If
        Me.tablevw_product = CType(MyBase.Tables("vw_product"),vw_productDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_product) Is Nothing) Then
                Me.tablevw_product.InitVars
            End If
        End If
        Me.tablevw_productwiseSales = CType(MyBase.Tables("vw_productwiseSales"),vw_productwiseSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_productwiseSales) Is Nothing) Then
                Me.tablevw_productwiseSales.InitVars
            End If
        End If
        Me.tablevw_purchasedtls = CType(MyBase.Tables("vw_purchasedtls"),vw_purchasedtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_purchasedtls) Is Nothing) Then
                Me.tablevw_purchasedtls.InitVars
            End If
        End If
        Me.tablevw_purchaseorderprint = CType(MyBase.Tables("vw_purchaseorderprint"),vw_purchaseorderprintDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_purchaseorderprint) Is Nothing) Then
                Me.tablevw_purchaseorderprint.InitVars
            End If
        End If
        Me.tablevw_purchaseorders = CType(MyBase.Tables("vw_purchaseorders"),vw_purchaseordersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_purchaseorders) Is Nothing) Then
                Me.tablevw_purchaseorders.InitVars
            End If
        End If
        Me.tablevw_salesReport = CType(MyBase.Tables("vw_salesReport"),vw_salesReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_salesReport) Is Nothing) Then
                Me.tablevw_salesReport.InitVars
            End If
        End If
        Me.tablevw_ssr = CType(MyBase.Tables("vw_ssr"),vw_ssrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_ssr) Is Nothing) Then
                Me.tablevw_ssr.InitVars
            End If
        End If
        Me.tablevw_stockitems = CType(MyBase.Tables("vw_stockitems"),vw_stockitemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_stockitems) Is Nothing) Then
                Me.tablevw_stockitems.InitVars
            End If
        End If
        Me.tablevw_tablebooking = CType(MyBase.Tables("vw_tablebooking"),vw_tablebookingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_tablebooking) Is Nothing) Then
                Me.tablevw_tablebooking.InitVars
            End If
        End If
        Me.tablevw_tblingredidtls = CType(MyBase.Tables("vw_tblingredidtls"),vw_tblingredidtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_tblingredidtls) Is Nothing) Then
                Me.tablevw_tblingredidtls.InitVars
            End If
        End If
        Me.tablevw_tblstatus = CType(MyBase.Tables("vw_tblstatus"),vw_tblstatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_tblstatus) Is Nothing) Then
                Me.tablevw_tblstatus.InitVars
            End If
        End If
        Me.tablevw_tmporderdtls = CType(MyBase.Tables("vw_tmporderdtls"),vw_tmporderdtlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_tmporderdtls) Is Nothing) Then
                Me.tablevw_tmporderdtls.InitVars
            End If
        End If
        Me.tablevw_tmporderdtls_EDITMODE = CType(MyBase.Tables("vw_tmporderdtls_EDITMODE"),vw_tmporderdtls_EDITMODEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_tmporderdtls_EDITMODE) Is Nothing) Then
                Me.tablevw_tmporderdtls_EDITMODE.InitVars
            End If
        End If
        Me.tablevw_topmostcustomers = CType(MyBase.Tables("vw_topmostcustomers"),vw_topmostcustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_topmostcustomers) Is Nothing) Then
                Me.tablevw_topmostcustomers.InitVars
            End If
        End If
        Me.tableVW_USERMST = CType(MyBase.Tables("VW_USERMST"),VW_USERMSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVW_USERMST) Is Nothing) Then
                Me.tableVW_USERMST.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "rmsDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/rmsDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblcancelledlog = New tblcancelledlogDataTable()
        MyBase.Tables.Add(Me.tabletblcancelledlog)
        Me.tabletblcategorymst = New tblcategorymstDataTable()
        MyBase.Tables.Add(Me.tabletblcategorymst)
        Me.tabletblcompanymst = New tblcompanymstDataTable()
        MyBase.Tables.Add(Me.tabletblcompanymst)
        Me.tabletblcustomermst = New tblcustomermstDataTable()
        MyBase.Tables.Add(Me.tabletblcustomermst)
        Me.tabletblcustomersphlog = New tblcustomersphlogDataTable()
        MyBase.Tables.Add(Me.tabletblcustomersphlog)
        Me.tableTBLDELLOG = New TBLDELLOGDataTable()
        MyBase.Tables.Add(Me.tableTBLDELLOG)
        Me.tabletblflagmst = New tblflagmstDataTable()
        MyBase.Tables.Add(Me.tabletblflagmst)
        Me.tabletblingredidtls = New tblingredidtlsDataTable()
        MyBase.Tables.Add(Me.tabletblingredidtls)
        Me.tableTBLKITCHENITEMS = New TBLKITCHENITEMSDataTable()
        MyBase.Tables.Add(Me.tableTBLKITCHENITEMS)
        Me.tabletblkotdtls = New tblkotdtlsDataTable()
        MyBase.Tables.Add(Me.tabletblkotdtls)
        Me.tabletblkotflow = New tblkotflowDataTable()
        MyBase.Tables.Add(Me.tabletblkotflow)
        Me.tabletblkotmst = New tblkotmstDataTable()
        MyBase.Tables.Add(Me.tabletblkotmst)
        Me.tabletbllocmst = New tbllocmstDataTable()
        MyBase.Tables.Add(Me.tabletbllocmst)
        Me.tabletblloctblmst = New tblloctblmstDataTable()
        MyBase.Tables.Add(Me.tabletblloctblmst)
        Me.tabletblorderdtls = New tblorderdtlsDataTable()
        MyBase.Tables.Add(Me.tabletblorderdtls)
        Me.tabletblordermst = New tblordermstDataTable()
        MyBase.Tables.Add(Me.tabletblordermst)
        Me.tabletblpaymode = New tblpaymodeDataTable()
        MyBase.Tables.Add(Me.tabletblpaymode)
        Me.tabletblphlog = New tblphlogDataTable()
        MyBase.Tables.Add(Me.tabletblphlog)
        Me.tabletblproductmst = New tblproductmstDataTable()
        MyBase.Tables.Add(Me.tabletblproductmst)
        Me.tabletblpurchasedtls = New tblpurchasedtlsDataTable()
        MyBase.Tables.Add(Me.tabletblpurchasedtls)
        Me.tabletblpurchasedtls_DELETED = New tblpurchasedtls_DELETEDDataTable()
        MyBase.Tables.Add(Me.tabletblpurchasedtls_DELETED)
        Me.tabletblpurchasemst = New tblpurchasemstDataTable()
        MyBase.Tables.Add(Me.tabletblpurchasemst)
        Me.tabletblpurchasemst_DELETED = New tblpurchasemst_DELETEDDataTable()
        MyBase.Tables.Add(Me.tabletblpurchasemst_DELETED)
        Me.tabletblseedmst = New tblseedmstDataTable()
        MyBase.Tables.Add(Me.tabletblseedmst)
        Me.tabletblstockitemmst = New tblstockitemmstDataTable()
        MyBase.Tables.Add(Me.tabletblstockitemmst)
        Me.tabletblstockledger = New tblstockledgerDataTable()
        MyBase.Tables.Add(Me.tabletblstockledger)
        Me.tableTBLSUPPLIERMST = New TBLSUPPLIERMSTDataTable()
        MyBase.Tables.Add(Me.tableTBLSUPPLIERMST)
        Me.tableTbltaxmst = New TbltaxmstDataTable()
        MyBase.Tables.Add(Me.tableTbltaxmst)
        Me.tableTBLUSERMST = New TBLUSERMSTDataTable()
        MyBase.Tables.Add(Me.tableTBLUSERMST)
        Me.tabletblvendormst = New tblvendormstDataTable()
        MyBase.Tables.Add(Me.tabletblvendormst)
        Me.tableTMP_editTBLORDERDTLS = New TMP_editTBLORDERDTLSDataTable()
        MyBase.Tables.Add(Me.tableTMP_editTBLORDERDTLS)
        Me.tableTMP_TBLORDERDTLS = New TMP_TBLORDERDTLSDataTable()
        MyBase.Tables.Add(Me.tableTMP_TBLORDERDTLS)
        Me.tablevw_acc_Billwiseos = New vw_acc_BillwiseosDataTable()
        MyBase.Tables.Add(Me.tablevw_acc_Billwiseos)
        Me.tablevw_addresspart = New vw_addresspartDataTable()
        MyBase.Tables.Add(Me.tablevw_addresspart)
        Me.tablevw_billedhist = New vw_billedhistDataTable()
        MyBase.Tables.Add(Me.tablevw_billedhist)
        Me.tablevw_Billedproducts = New vw_BilledproductsDataTable()
        MyBase.Tables.Add(Me.tablevw_Billedproducts)
        Me.tablevw_billprinting = New vw_billprintingDataTable()
        MyBase.Tables.Add(Me.tablevw_billprinting)
        Me.tableVW_CUSTOMERDTL = New VW_CUSTOMERDTLDataTable()
        MyBase.Tables.Add(Me.tableVW_CUSTOMERDTL)
        Me.tableVW_CUSTOMERMST = New VW_CUSTOMERMSTDataTable()
        MyBase.Tables.Add(Me.tableVW_CUSTOMERMST)
        Me.tablevw_customersaccbalance = New vw_customersaccbalanceDataTable()
        MyBase.Tables.Add(Me.tablevw_customersaccbalance)
        Me.tablevw_FAVOURITES = New vw_FAVOURITESDataTable()
        MyBase.Tables.Add(Me.tablevw_FAVOURITES)
        Me.tablevw_freshhist = New vw_freshhistDataTable()
        MyBase.Tables.Add(Me.tablevw_freshhist)
        Me.tablevw_invoicelist = New vw_invoicelistDataTable()
        MyBase.Tables.Add(Me.tablevw_invoicelist)
        Me.tablevw_kotdtls = New vw_kotdtlsDataTable()
        MyBase.Tables.Add(Me.tablevw_kotdtls)
        Me.tablevw_kotnumbers = New vw_kotnumbersDataTable()
        MyBase.Tables.Add(Me.tablevw_kotnumbers)
        Me.tablevw_kotprint = New vw_kotprintDataTable()
        MyBase.Tables.Add(Me.tablevw_kotprint)
        Me.tableVW_LOCTBLS = New VW_LOCTBLSDataTable()
        MyBase.Tables.Add(Me.tableVW_LOCTBLS)
        Me.tablevw_orders = New vw_ordersDataTable()
        MyBase.Tables.Add(Me.tablevw_orders)
        Me.tablevw_product = New vw_productDataTable()
        MyBase.Tables.Add(Me.tablevw_product)
        Me.tablevw_productwiseSales = New vw_productwiseSalesDataTable()
        MyBase.Tables.Add(Me.tablevw_productwiseSales)
        Me.tablevw_purchasedtls = New vw_purchasedtlsDataTable()
        MyBase.Tables.Add(Me.tablevw_purchasedtls)
        Me.tablevw_purchaseorderprint = New vw_purchaseorderprintDataTable()
        MyBase.Tables.Add(Me.tablevw_purchaseorderprint)
        Me.tablevw_purchaseorders = New vw_purchaseordersDataTable()
        MyBase.Tables.Add(Me.tablevw_purchaseorders)
        Me.tablevw_salesReport = New vw_salesReportDataTable()
        MyBase.Tables.Add(Me.tablevw_salesReport)
        Me.tablevw_ssr = New vw_ssrDataTable()
        MyBase.Tables.Add(Me.tablevw_ssr)
        Me.tablevw_stockitems = New vw_stockitemsDataTable()
        MyBase.Tables.Add(Me.tablevw_stockitems)
        Me.tablevw_tablebooking = New vw_tablebookingDataTable()
        MyBase.Tables.Add(Me.tablevw_tablebooking)
        Me.tablevw_tblingredidtls = New vw_tblingredidtlsDataTable()
        MyBase.Tables.Add(Me.tablevw_tblingredidtls)
        Me.tablevw_tblstatus = New vw_tblstatusDataTable()
        MyBase.Tables.Add(Me.tablevw_tblstatus)
        Me.tablevw_tmporderdtls = New vw_tmporderdtlsDataTable()
        MyBase.Tables.Add(Me.tablevw_tmporderdtls)
        Me.tablevw_tmporderdtls_EDITMODE = New vw_tmporderdtls_EDITMODEDataTable()
        MyBase.Tables.Add(Me.tablevw_tmporderdtls_EDITMODE)
        Me.tablevw_topmostcustomers = New vw_topmostcustomersDataTable()
        MyBase.Tables.Add(Me.tablevw_topmostcustomers)
        Me.tableVW_USERMST = New VW_USERMSTDataTable()
        MyBase.Tables.Add(Me.tableVW_USERMST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblcancelledlog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblcategorymst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblcompanymst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblcustomermst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblcustomersphlog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLDELLOG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblflagmst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblingredidtls() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBLKITCHENITEMS() As Boolean
        Return false
    End Function
    
End Class
