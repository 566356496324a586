' Partial class rmsDataSet1 extends DataSet and controls how it is rebuilt from serialized XML and
' how its schema is handed to XML serialization. ReadXmlSerializable chooses between two paths,
' depending on whether the incoming XML carries its own schema. With a schema, it clears the set
' and reads into a scratch DataSet. It then wraps each recognised table name in its typed table
' class, copies set-level settings and merges the rows in. Without a schema, it reads straight
' into this set. Both paths finish with InitVars, which forwards to InitVars(True), while
' GetSchemaSerializable turns the set's own schema into an XmlSchema object through an in-memory
' stream.
Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Xml

Partial Public Class rmsDataSet1
    Inherits DataSet
  ''' <summary>
  ''' The order of steps in the schema-included path matters: typed tables must already be in the
  ''' collection before Merge runs, so that Merge fills those typed tables instead of creating plain
  ''' DataTable objects for the same names.
  ''' </summary>
  <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
  GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
  Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
    ' DetermineSchemaSerializationMode inspects the reader to decide whether the XML carries its
    ' schema; only IncludeSchema takes the rebuild path, and every other mode falls through to a
    ' plain ReadXml.
    If (DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
      ' Reset empties the set first because Tables.Add throws on a name that is already present,
      ' so rebuilding on top of existing tables would fail at the first duplicate.
      Me.Reset()
      ' A separate scratch DataSet reads the schema and data as written in the stream, without
      ' touching this set until the typed tables are in place.
      Dim ds As DataSet = New DataSet
      ds.ReadXml(reader)
      ' Each name is checked on its own, so a stream holding only some of these tables yields only
      ' those typed tables, and missing ones are skipped without error.
      If (Not (ds.Tables("tblcancelledlog")) Is Nothing) Then
        ' The typed table is built from the scratch table and added to the base collection; its
        ' rows arrive later through Merge rather than here.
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
      ' Names are looked up with the casing written here, which differs from table to table, so a
      ' rename must keep the string and the class pairing consistent.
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
      ' The _DELETED tables are separate entries from their base tables, and both are checked and
      ' added independently.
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
      ' The TMP_ and vw_ tables follow the same pattern as the tbl tables above, each wrapped only
      ' when the stream contains it.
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
      ' The set-level properties are copied from the scratch set before Merge, so the merge runs
      ' under the source's locale, case sensitivity and constraint setting.
      Me.DataSetName = ds.DataSetName
      Me.Prefix = ds.Prefix
      Me.Namespace = ds.Namespace
      Me.Locale = ds.Locale
      Me.CaseSensitive = ds.CaseSensitive
      ' If the source had EnforceConstraints set to True, constraints are active while the rows
      ' are merged below, and a violating row would make Merge fail.
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge with preserveChanges False lets incoming values win, and MissingSchemaAction.Add
      ' keeps any table or column not yet present. For example, a stream with an extra table not
      ' named above would end up here as an untyped DataTable, not be dropped.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars runs last so that anything it binds refers to the table objects now in the
      ' collection, not to those removed by Reset.
      Me.InitVars()
    Else
      ' Without an embedded schema, ReadXml fills the tables this set already holds, so the
      ' existing typed structure decides which elements are read.
      Me.ReadXml(reader)
      Me.InitVars()
    End If
  End Sub
  <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
  GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
  Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
    ' The schema is staged in memory so it can be written once and read back as an XmlSchema
    ' object without touching disk.
    Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
    ' Passing Nothing as the encoding makes XmlTextWriter use UTF-8 and omit an encoding
    ' attribute, which the reader below handles by default.
    Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
    ' The stream is rewound because writing leaves the position at the end, and reading from there
    ' would find no schema at all.
    stream.Position = 0
    ' With a Nothing validation handler, XmlSchema.Read raises an exception on schema errors
    ' instead of reporting them through a callback.
    Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
  End Function
  <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
  GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
  Friend Overloads Sub InitVars()
    Me.InitVars(True)
  End Sub
End Class
