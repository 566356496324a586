Imports System.Data.SqlClient
Imports System.IO
''' <summary>
''' Data-access class for the point-of-sale screens. Each public method builds SqlParameter arrays
''' or parameterised text and passes them to SqlHelper together with the connection string read in
''' the constructor. Most methods open and close their own connection for each call, so no
''' connection stays open between calls.
''' </summary>
Public Class rmdb
    ''' <summary>
    ''' Connection string from the "cnnstr" configuration entry. Every query and stored-procedure
    ''' call in this class uses it, and getConnection hands it to other callers.
    ''' </summary>
    Dim cnstr As String
    ''' <summary>
    ''' Read from the "cnstr2" configuration entry when the object is built.
    ''' </summary>
    Dim cnstr2 As String
    ''' <summary>
    ''' The methods that open connections declare their own local cn, which hides this field.
    ''' </summary>
    Dim cn As SqlConnection

    ''' <summary>
    ''' Both configuration entries must exist. If either name is absent, ConnectionStrings returns
    ''' Nothing and reading ConnectionString throws, so the object cannot be constructed.
    ''' </summary>
    Public Sub New()
        cnstr = System.Configuration.ConfigurationManager.ConnectionStrings("cnnstr").ConnectionString.ToString
        cnstr2 = System.Configuration.ConfigurationManager.ConnectionStrings("cnstr2").ConnectionString.ToString
    End Sub
    Private Function TextParam(ByVal name As String, ByVal value As String) As SqlParameter
        Return New SqlParameter(name, If(value, ""))
    End Function
    ''' <summary>
    ''' The per-row and print methods create a fresh rmdb and call this, so they get the same
    ''' "cnnstr" value as Me.cnstr.
    ''' </summary>
    Public Function getConnection() As String
        Return cnstr
    End Function
    ''' <summary>
    ''' Returns the highest sno among rows whose ISREAD is '0'. When no such row exists, MAX yields
    ''' NULL and coalesce turns it into 1. So unread rows 5 and 9 give 9, and no unread rows give 1.
    ''' </summary>
    Public Function MonitorPhCalls() As Long
        Dim ph As Long
        ph = CLng(SqlHelper.ExecuteScalar(cnstr, CommandType.Text, "Select coalesce(max(sno),1) from tblphlog WHERE ISREAD='0'"))
        Return ph
    End Function
    ''' <summary>
    ''' Looks up the phone number stored on the log row with the given sno.
    ''' </summary>
    Public Function MGetLastCall(ByVal Sno As String) As String
        Dim cn As New SqlClient.SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim strphn As Object
        ' Close on a connection that was never opened does nothing, so the following Open always
        ' starts from a closed connection.
        cn.Close()
        cn.Open()
        cmd = New SqlCommand("Select PhoneNumber from tblphlog where Sno=@sno", cn)
        cmd.Parameters.Add(TextParam("@sno", Sno.ToString))
        strphn = cmd.ExecuteScalar
        cn.Close()
        ' When no row matches, ExecuteScalar returns Nothing and CStr passes it through, so the
        ' caller receives Nothing rather than an empty string.
        Return CStr(strphn)

    End Function
    ''' <summary>
    ''' Reports whether any customer has rm.PhoneNumber1 in any of the five phone columns. Only
    ''' PhoneNumber1 is checked; the other four numbers on rm are ignored.
    ''' </summary>
    Public Function CheckCustomer(ByVal rm As rm) As Boolean
        Dim cn As New SqlClient.SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim count As Long
        cn.Open()
        ' A single @ph parameter serves all five comparisons, so one value is matched against Ph1
        ' through Ph5.
        cmd = New SqlCommand("Select count(*) from vw_customermst where Ph1=@ph or " + "Ph2=@ph  or " + "Ph3=@ph or " + "Ph4=@ph or " + "Ph5=@ph", cn)
        cmd.Parameters.Add(TextParam("@ph", rm.PhoneNumber1))
        count = CLng(cmd.ExecuteScalar)
        cn.Close()
        ' One or more matches give True, even when several customers share the number.
        If count >= 1 Then Return True Else Return False

    End Function
    ''' <summary>
    ''' Builds the lookup command without executing it. The connection is closed before the command
    ''' is returned, so the caller must open cmd.Connection before running it and close it
    ''' afterwards.
    ''' </summary>
    Public Function CustomerDetails(ByVal rm As rm) As SqlCommand
        Dim cn As New SqlClient.SqlConnection(cnstr)
        Dim cmd As SqlCommand
        cn.Open()
        cmd = New SqlCommand("Select customername,CustomerID from vw_customermst where Ph1=@ph or " + "Ph2=@ph  or " + "Ph3=@ph or " + "Ph4=@ph or " + "Ph5=@ph", cn)
        cmd.Parameters.Add(TextParam("@ph", rm.PhoneNumber1))
        cn.Close()
        Return cmd
    End Function
    Public Function CreateCustomer(ByVal rm As rm) As Long
        Dim prm(25) As SqlParameter
        prm(1) = New SqlParameter("@Customername", rm.CustomerName)
        prm(2) = New SqlParameter("@addressline1", rm.addressline1)
        prm(3) = New SqlParameter("@addressline3", rm.addressline3)
        prm(4) = New SqlParameter("@city", rm.city)
        prm(5) = New SqlParameter("@district", rm.district)
        prm(6) = New SqlParameter("@state", rm.state)
        prm(7) = New SqlParameter("@Pin", rm.pin)
        prm(8) = New SqlParameter("@Daddressline1", rm.Deladdressline1)
        prm(9) = New SqlParameter("@DAdDressline2", rm.Deladdressline2)
        prm(10) = New SqlParameter("@DAdDressline3", rm.Deladdressline3)
        prm(11) = New SqlParameter("@Dcity", rm.Delcity)
        prm(12) = New SqlParameter("@Dstate", rm.Delstate)
        ' The delivery district goes in slot 0, not in sequence after @Dstate. Parameters are
        ' matched by name, so slot order does not decide the procedure argument.
        prm(0) = New SqlParameter("@DDistrict", rm.DelDistrict)
        prm(13) = New SqlParameter("@Dpin", rm.DelPin)
        prm(14) = New SqlParameter("@Ph1", rm.PhoneNumber1)
        prm(15) = New SqlParameter("@Ph2", rm.PhoneNumber2)
        prm(16) = New SqlParameter("@Ph3", rm.PhoneNumber3)
        prm(17) = New SqlParameter("@Ph4", rm.PhoneNumber4)
        prm(18) = New SqlParameter("@Ph5", rm.PhoneNumber5)
        prm(19) = New SqlParameter("@Remark", rm.Remark)
        prm(20) = New SqlParameter("@ADDRESSLINE2", rm.addressline2)
        ' The flag is always "0" for a new customer; nothing on rm can change it.
        prm(21) = New SqlParameter("@Flag", "0")
        prm(22) = New SqlParameter("@loccode", rm.loccode)
        prm(23) = New SqlParameter("@companycode", rm.companycode)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_createcustomer", prm)
    End Function
    Public Function editCustomer(ByVal rm As rm) As Long
        Dim prm(22) As SqlParameter
        prm(1) = New SqlParameter("@Customername", rm.CustomerName)
        prm(2) = New SqlParameter("@addressline1", rm.addressline1)
        prm(3) = New SqlParameter("@addressline3", rm.addressline3)
        prm(4) = New SqlParameter("@city", rm.city)
        prm(5) = New SqlParameter("@district", rm.district)
        prm(6) = New SqlParameter("@state", rm.state)
        prm(7) = New SqlParameter("@Pin", rm.pin)
        prm(8) = New SqlParameter("@Daddressline1", rm.Deladdressline1)
        prm(9) = New SqlParameter("@DAdDressline2", rm.Deladdressline2)
        prm(10) = New SqlParameter("@DAdDressline3", rm.Deladdressline3)
        prm(11) = New SqlParameter("@Dcity", rm.Delcity)
        prm(12) = New SqlParameter("@Dstate", rm.Delstate)
        prm(0) = New SqlParameter("@DDistrict", rm.DelDistrict)
        prm(13) = New SqlParameter("@Dpin", rm.DelPin)
        prm(14) = New SqlParameter("@Ph1", rm.PhoneNumber1)
        prm(15) = New SqlParameter("@Ph2", rm.PhoneNumber2)
        prm(16) = New SqlParameter("@Ph3", rm.PhoneNumber3)
        prm(17) = New SqlParameter("@Ph4", rm.PhoneNumber4)
        prm(18) = New SqlParameter("@Ph5", rm.PhoneNumber5)
        prm(19) = New SqlParameter("@Remark", rm.Remark)
        prm(20) = New SqlParameter("@ADDRESSLINE2", rm.addressline2)
        prm(21) = New SqlParameter("@Flag", "0")
        prm(22) = New SqlParameter("@customerid", rm.customerid)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_editcustomer", prm)
    End Function

    ''' <summary>
    ''' Runs the caller's SQL text exactly as given and returns the whole DataSet. The query itself,
    ''' its parameters and its quoting all come from the caller.
    ''' </summary>
    Public Function Findcustomer(ByVal Sqlstr As String) As DataSet
        Dim ds As Object
        ds = SqlHelper.ExecuteDataset(Me.cnstr, Data.CommandType.Text, Sqlstr)

        Return CType(ds, DataSet)

    End Function
    Public Function CreatePRoduct(ByVal product As product)
        Dim prm(4) As SqlParameter
        prm(1) = New SqlParameter("@productname", product.ProductName)
        prm(2) = New SqlParameter("@taxcode", product.TaxCode)
        prm(3) = New SqlParameter("@Rate", product.ProductRate)
        prm(4) = New SqlParameter("@Flag", product.Status)
        SqlHelper.ExecuteNonQuery(Me.cnstr, CommandType.StoredProcedure, "Sp_ADDproduct", prm)

    End Function
    Public Function editPRoduct(ByVal product As product)
        Dim prm(5) As SqlParameter
        prm(1) = New SqlParameter("@productname", product.ProductName)
        prm(2) = New SqlParameter("@taxcode", product.TaxCode)
        prm(3) = New SqlParameter("@Rate", product.ProductRate)
        prm(4) = New SqlParameter("@Flag", product.Status)
        prm(5) = New SqlParameter("@Productcode", product.Productcode)
        SqlHelper.ExecuteNonQuery(Me.cnstr, CommandType.StoredProcedure, "Sp_editproduct", prm)
    End Function
    ''' <summary>
    ''' A NULL rate becomes 0 through coalesce. A product code with no row makes ExecuteScalar
    ''' return Nothing, and CDec(Nothing) is also 0, so both cases give 0.
    ''' </summary>
    Public Function GetProductRate(ByVal product As product) As Decimal
        Dim rate As Decimal
        rate = CDec(SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "Select coalesce(rate,0) from vw_product where productcode=@productcode", TextParam("@productcode", product.Productcode)))
        Return rate
    End Function
    ''' <summary>
    ''' Same lookup as GetProductRate but reads taxrate, with the same 0 result for a NULL value or
    ''' a missing product.
    ''' </summary>
    Public Function GetTaxrateRate(ByVal product As product) As Decimal
        Dim rate As Decimal
        rate = CDec(SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "Select coalesce(taxrate,0) from vw_product where productcode=@productcode", TextParam("@productcode", product.Productcode)))
        Return rate
    End Function
    ''' <summary>
    ''' Applies a percentage discount per unit, then multiplies by quantity. Rate 200, discount 10
    ''' and qty 3 give a buffer of 20, then (200 - 20) * 3 = 540. The result is the discounted line
    ''' total; taxamount plays no part in it.
    ''' </summary>
    Public Function GetAmount(ByVal productrate As Decimal, ByVal productqty As Decimal, ByVal discount As Decimal, ByVal taxamount As Decimal) As Decimal
        Dim amount As Decimal
        Dim buffer As Decimal
        buffer = productrate * discount / 100
        amount = (productrate - buffer) * productqty
        Return amount

    End Function
    ''' <summary>
    ''' Reapplies one discount percentage to every detail line of every KOT on the given table, then
    ''' rewrites each line's discount, amount and tax amount. Rate 100, discount 10, qty 2 and
    ''' taxrate 5 give disc 10, a line total of 180, tax 9 and a stored amount of 189.
    ''' </summary>
    Public Function updateQuick_Discount(ByVal tblid As String, ByVal discount As Double) As Long
        Dim Taxamount As Double
        ' A second rmdb instance is created only to obtain the connection string, which holds the
        ' same value as Me.cnstr.
        Dim rmdb As New rmdb
        Dim disc As Double
        Dim Grandtotal As Double
        Dim calgrandtotal As Double
        Dim sdr As SqlDataReader
        ' The reader stays open for the whole loop. Each update goes through SqlHelper with the
        ' connection string, so it runs on a separate connection from the reader.
        sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select * from tblkotdtls where kotno in (Select kotno from tblkotmst where tblid=@tblid)", TextParam("@tblid", tblid))

        Do While sdr.Read
            disc = sdr("rate") * discount / 100
            ' The fields are late-bound Objects here, so the arithmetic relies on the columns
            ' holding numeric values.
            Grandtotal = (sdr("rate") - disc) * sdr("Qty")
            calgrandtotal = Grandtotal
            ' Tax is computed on the discounted line total, and that total is then added to the
            ' stored amount. The saved amount therefore includes tax.
            Taxamount = calgrandtotal * (sdr("taxrate") / 100)
            Grandtotal = Grandtotal + Taxamount
            ' Discount, amount and tax amount are written into the statement as quoted text
            ' produced by CStr. Only the row's sno goes through a parameter.
            SqlHelper.ExecuteNonQuery(rmdb.getConnection, CommandType.Text, "update tblkotdtls set discount='" & CStr(discount) & "',amount='" & CStr(Grandtotal) & "',taxamount='" & CStr(Taxamount) & "' where sno=@sno", TextParam("@sno", CStr(sdr("sno"))))
        Loop
        ' The reader is closed only after every row has been updated.
        sdr.Close()

    End Function
    ''' <summary>
    ''' Returns the next document number for doctype. It reads lastno first, then calls
    ''' Sp_SEEDGROWTH, so the caller gets the value as it stood before that procedure ran. An
    ''' unknown doctype yields Nothing, and CLng turns that into 0.
    ''' </summary>
    Public Function getSeed(ByVal doctype As String) As Long
        Dim prm(4) As SqlParameter
        Dim lastno As Object
        lastno = SqlHelper.ExecuteScalar(cnstr, CommandType.Text, "Select lastno from tblseedmst where doctype=@doctype", TextParam("@doctype", doctype))

        ' Only slot 1 of the five-slot array is filled.
        prm(1) = New SqlParameter("@DOCTYPE", doctype)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_SEEDGROWTH", prm)
        Return CLng(lastno)

    End Function
    ''' <summary>
    ''' Writes one order line. The order number comes from product1.seed. The tax code is read fresh
    ''' from tblproductmst by product code instead of being taken from product1.
    ''' </summary>
    Public Sub SavetmpOrderdtls(ByVal product1 As product)
        Dim prm(12) As SqlParameter
        Dim taxcode As Object
        ' Debug.Print only writes in a debug build, so the rate trace produces nothing in a
        ' release build.
        Debug.Print("---")
        Debug.Print(product1.ProductRate)

        taxcode = SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "select  taxcode from tblproductmst where productcode=@productcode", TextParam("@productcode", product1.Productcode))
        prm(0) = New SqlParameter("@orderno", product1.seed)
        prm(1) = New SqlParameter("@productcode", product1.Productcode)
        prm(2) = New SqlParameter("@qty", product1.Qty)
        prm(3) = New SqlParameter("@Rate", product1.Rate)
        prm(4) = New SqlParameter("@Discount", product1.disc)
        prm(5) = New SqlParameter("@amount", product1.amount)
        ' If the product code is not in tblproductmst, taxcode is Nothing when it reaches this
        ' parameter.
        prm(6) = New SqlParameter("@Taxcode", taxcode)
        prm(7) = New SqlParameter("Flag", "0")
        prm(8) = New SqlParameter("Taxrate", product1.Taxrate)
        prm(9) = New SqlParameter("Taxamount", product1.Taxamount)
        'savetmpOrderdtls 
        SqlHelper.ExecuteNonQuery(Me.cnstr, CommandType.StoredProcedure, "Sp_savetmporderdtl", prm)

    End Sub
    Public Sub Savekotdtls(ByVal product1 As product)
        Dim prm(12) As SqlParameter
        Dim taxcode As Object
        Debug.Print("---")
        Debug.Print(product1.ProductRate)

        taxcode = SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "select  taxcode from tblproductmst where productcode=@productcode", TextParam("@productcode", product1.Productcode))
        prm(0) = New SqlParameter("@kotno", product1.seed)
        prm(1) = New SqlParameter("@productcode", product1.Productcode)
        prm(2) = New SqlParameter("@qty", product1.Qty)
        prm(3) = New SqlParameter("@Rate", product1.Rate)
        prm(4) = New SqlParameter("@Discount", product1.disc)
        prm(5) = New SqlParameter("@amount", product1.amount)
        prm(6) = New SqlParameter("@Taxcode", taxcode)
        prm(7) = New SqlParameter("@Flag", "0")
        prm(8) = New SqlParameter("@Taxrate", product1.Taxrate)
        prm(9) = New SqlParameter("@Taxamount", product1.Taxamount)
        SqlHelper.ExecuteNonQuery(Me.cnstr, CommandType.StoredProcedure, "Sp_kotdtlsaver", prm)
    End Sub
    ''' <summary>
    ''' Same as SavetmpOrderdtls, with the parameter names written with "@" throughout, and the row
    ''' is sent to Sp_savetmporderdtl_editmode.
    ''' </summary>
    Public Sub savetmpOrderdtls_editmode(ByVal product1 As product)
        Dim prm(12) As SqlParameter
        Dim taxcode As Object
        Debug.Print("---")
        Debug.Print(product1.ProductRate)

        taxcode = SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "select  taxcode from tblproductmst where productcode=@productcode", TextParam("@productcode", product1.Productcode))
        prm(0) = New SqlParameter("@orderno", product1.seed)
        prm(1) = New SqlParameter("@productcode", product1.Productcode)
        prm(2) = New SqlParameter("@qty", product1.Qty)
        prm(3) = New SqlParameter("@Rate", product1.Rate)
        prm(4) = New SqlParameter("@Discount", product1.disc)
        prm(5) = New SqlParameter("@amount", product1.amount)
        prm(6) = New SqlParameter("@Taxcode", taxcode)
        prm(7) = New SqlParameter("@Flag", "0")
        prm(8) = New SqlParameter("@Taxrate", product1.Taxrate)
        prm(9) = New SqlParameter("@Taxamount", product1.Taxamount)
        SqlHelper.ExecuteNonQuery(Me.cnstr, CommandType.StoredProcedure, "Sp_savetmporderdtl_editmode", prm)

    End Sub
    ''' <summary>
    ''' Runs the caller's SQL and returns only the first result table; any further tables in the
    ''' DataSet are discarded.
    ''' </summary>
    Public Function fillgrid(ByVal Sqlstr As String) As DataTable
        Dim ds As DataSet
        Dim dt As DataTable
        ds = SqlHelper.ExecuteDataset(Me.cnstr, CommandType.Text, Sqlstr)
        dt = ds.Tables(0)
        Return dt
    End Function
    Public Function DeleteProductLine(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@productcode", product.Productcode)
        prm(2) = New SqlParameter("@kotno", product.seed)
        prm(3) = New SqlParameter("@sno", product.tableID)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_deletetmpproductfromkot", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Edit-mode removal, keyed by product code and order number only, with no table or sno.
    ''' </summary>
    Public Function DeleteProductLine_editmode(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@productcode", product.Productcode)
        prm(2) = New SqlParameter("@OrderNo", product.seed)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_deletetmpproduct_editmode", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Sends the order number, taken from product.seed, to Sp_INITORDEREDIT and returns the
    ''' reported row count.
    ''' </summary>
    Public Function INITEDITORDER(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@OrderNo", product.seed)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_INITORDEREDIT", prm)
        Return CLng(ph)

    End Function
    Public Function INITKOTEDIT(ByVal product As product) As Long
        Dim ph As Long

        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Deletes by order number, taken from product.seed, through Sp_deleteorder.
    ''' </summary>
    Public Function deleteorder(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@OrderNo", product.seed)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_deleteorder", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Deletes by KOT number, taken from product.seed, through Sp_deletekot.
    ''' </summary>
    Public Function deletekot(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@kotno", product.seed)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_deletekot", prm)
        Return CLng(ph)

    End Function

    ''' <summary>
    ''' product.seed is the bill number and rm.userid identifies who cancels it. Both are sent to
    ''' Sp_cancelinvoice.
    ''' </summary>
    Public Function cancelinvoice(ByVal product As product, ByVal rm As rm) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@BillNo", product.seed)
        prm(2) = New SqlParameter("@userID", rm.userid)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_cancelinvoice", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Turns the order whose number is in product.seed into an invoice through Sp_processinvoice.
    ''' </summary>
    Public Function GenerateInvoice(ByVal product As product) As Long
        Dim prm(4) As SqlParameter
        Dim ph As Long

        prm(1) = New SqlParameter("@OrderNo", product.seed)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_processinvoice", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Saves the order header, then clears every KOT on the table. Detail rows are deleted before
    ''' master rows because the detail delete finds its KOT numbers through tblkotmst. Reversing the
    ''' two deletes would leave the details with nothing to match. Each call runs separately, so a
    ''' later failure leaves the earlier steps in place.
    ''' </summary>
    Public Function saveorder(ByVal product As product, ByVal rm As rm) As String
        Dim prm(12) As SqlParameter
        Dim seed As Object
        prm(0) = New SqlParameter("@orderno", product.seed)
        prm(1) = New SqlParameter("@customerid", rm.customerid)
        prm(2) = New SqlParameter("@userid", rm.userid)
        prm(3) = New SqlParameter("@supplierid", rm.supplierid)
        prm(4) = New SqlParameter("@ordertype", rm.Ordertype)
        prm(5) = New SqlParameter("@companycode", rm.companycode)
        prm(6) = New SqlParameter("@loccode", rm.loccode)
        ' The @Billed value is taken from rm.state.
        prm(7) = New SqlParameter("@Billed", rm.state)
        prm(8) = New SqlParameter("@paymode", rm.paymode)
        prm(9) = New SqlParameter("@delcharges", rm.delcharges)
        prm(10) = New SqlParameter("@excharges", rm.excharges)
        prm(11) = New SqlParameter("@Grandtotal", rm.GrandTotal)
        prm(12) = New SqlParameter("@tblid", rm.tableid)
        ' The order number is captured before any database call and is returned as text whatever
        ' the procedures do.
        seed = product.seed
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_saveorder", prm)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.Text, "delete from tblkotdtls where kotno in (select kotno from tblkotmst where tblid=@tblid)", TextParam("@tblid", CStr(rm.tableid)))
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.Text, "delete from tblkotmst where  tblid=@tblid", TextParam("@tblid", CStr(rm.tableid)))
        Return CStr(seed)
    End Function
    ''' <summary>
    ''' Opens a KOT header for the table by sending the KOT number, user and table id to
    ''' Sp_savenewkot.
    ''' </summary>
    Public Function savenewkot(ByVal Kotno As Long, ByVal userid As Long, ByVal tblid As String) As Long
        Dim prm(12) As SqlParameter
        Dim ph As Long
        prm(0) = New SqlParameter("@kotno", Kotno)
        prm(1) = New SqlParameter("@userID", userid)
        prm(2) = New SqlParameter("@tblid", tblid)
        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_savenewkot", prm)
        Return CLng(ph)

    End Function
    Public Function saveorder_editmode1(ByVal product As product, ByVal rm As rm) As Long
        Dim prm(12) As SqlParameter
        Dim ph As Long

        prm(0) = New SqlParameter("@orderno", product.seed)
        prm(1) = New SqlParameter("@customerid", rm.customerid)
        prm(2) = New SqlParameter("@userid", rm.userid)
        prm(3) = New SqlParameter("@supplierid", rm.supplierid)
        prm(4) = New SqlParameter("@ordertype", rm.Ordertype)
        prm(5) = New SqlParameter("@companycode", rm.companycode)
        prm(6) = New SqlParameter("@loccode", rm.loccode)
        prm(7) = New SqlParameter("@Billed", rm.state)
        prm(8) = New SqlParameter("@paymode", rm.paymode)
        prm(9) = New SqlParameter("@delcharges", rm.delcharges)
        prm(10) = New SqlParameter("@excharges", rm.excharges)
        prm(11) = New SqlParameter("@Grandtotal", rm.GrandTotal)

        ph = SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_saveorder_editmode", prm)
        Return CLng(ph)

    End Function
    ''' <summary>
    ''' Only name and status are sent; the remaining four slots of the array stay empty.
    ''' </summary>
    Public Sub CREATEKITCHENITEM(ByVal PRODUCT As product)
        Dim prm(5) As SqlParameter

        prm(0) = New SqlParameter("@ITEMNAME", PRODUCT.ProductName)
        prm(1) = New SqlParameter("@FLAG", PRODUCT.Status)


        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_CREATEKITCHENITEM", prm)
    End Sub
    Public Sub updateKITCHENITEM(ByVal PRODUCT As product)
        Dim prm(5) As SqlParameter

        prm(0) = New SqlParameter("@ITEMNAME", PRODUCT.ProductName)
        prm(1) = New SqlParameter("@FLAG", PRODUCT.Status)
        prm(2) = New SqlParameter("@itemcode", PRODUCT.Productcode)


        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_editKITCHENITEM", prm)
    End Sub

    ''' <summary>
    ''' Stores one cash amount under a seed, then returns the sum of all temporary cash rows for
    ''' that seed. Saving 100 and then 50 with seed 7 returns 100, then 150.
    ''' </summary>
    Public Function Cashtmpsaver(ByVal Amount As Decimal, ByVal Billno As Long, ByVal Seed As Long) As Decimal
        Dim prm(5) As SqlParameter
        Dim amt As Decimal
        prm(0) = New SqlParameter("@amount", Amount)
        prm(1) = New SqlParameter("@BillNo", Billno)
        prm(2) = New SqlParameter("@Seed", Seed)

        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "Sp_cashtmpsaver", prm)
        ' Seed is a Long, so CStr produces only digits and a leading sign before it is placed
        ' inside the quoted text.
        amt = CDec(SqlHelper.ExecuteScalar(cnstr, CommandType.Text, "Select sum(amount) from tmp_tblcashmst where seed='" + CStr(Seed) + "'"))
        Return amt

    End Function
    ''' <summary>
    ''' A NULL balance becomes 0 through coalesce, and a customer with no row gives Nothing, which
    ''' CDec also turns into 0.
    ''' </summary>
    Public Function checkcustomerAccBalance(ByVal rm As rm) As Decimal
        Dim bal As Decimal
        bal = CDec(SqlHelper.ExecuteScalar(cnstr, CommandType.Text, "Select coalesce(balance,0) from vw_customersaccbalance where customerid=@customerid", TextParam("@customerid", rm.customerid)))
        Return bal
    End Function

    ''' <summary>
    ''' Passes one payment instrument and its amount, balance and collection flag to sp_cashreceipt.
    ''' Slot 0 of the array stays empty.
    ''' </summary>
    Public Sub SAVECASHDETAILS(ByVal INSTRUMENTTYPE As String, ByVal instrumentno As String, ByVal amount As Decimal, ByVal doctype As String, ByVal flag As Integer, ByVal customerid As String, ByVal seed As String, ByVal isCol As String, ByVal Balamt As Decimal)
        Dim prm(10) As SqlParameter
        prm(1) = New SqlParameter("@instrumenttype", INSTRUMENTTYPE)
        prm(2) = New SqlParameter("@instrumentno", instrumentno)
        prm(3) = New SqlParameter("@amount", amount)
        prm(4) = New SqlParameter("@doctype", doctype)
        prm(5) = New SqlParameter("@Flag", flag)
        prm(6) = New SqlParameter("@CustomerId", customerid)
        prm(7) = New SqlParameter("@seed", seed)
        prm(8) = New SqlParameter("@iscol", isCol)
        prm(9) = New SqlParameter("@balamt", Balamt)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "sp_cashreceipt", prm)

    End Sub

    ''' <summary>
    ''' Takes exactly the same arguments and parameter layout as SAVECASHDETAILS, but calls
    ''' sp_colreceipt1.
    ''' </summary>
    Public Sub SAVECASHDETAILSINADVANCE(ByVal INSTRUMENTTYPE As String, ByVal instrumentno As String, ByVal amount As Decimal, ByVal doctype As String, ByVal flag As Integer, ByVal customerid As String, ByVal seed As String, ByVal isCol As String, ByVal Balamt As Decimal)
        Dim prm(10) As SqlParameter
        prm(1) = New SqlParameter("@instrumenttype", INSTRUMENTTYPE)
        prm(2) = New SqlParameter("@instrumentno", instrumentno)
        prm(3) = New SqlParameter("@amount", amount)
        prm(4) = New SqlParameter("@doctype", doctype)
        prm(5) = New SqlParameter("@Flag", flag)
        prm(6) = New SqlParameter("@CustomerId", customerid)
        prm(7) = New SqlParameter("@seed", seed)
        prm(8) = New SqlParameter("@iscol", isCol)
        prm(9) = New SqlParameter("@balamt", Balamt)
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "sp_colreceipt1", prm)

    End Sub
    ''' <summary>
    ''' Appends every location code to the list box without clearing it first, so calling it twice
    ''' lists each code twice.
    ''' </summary>
    Public Sub fillddloccode(ByVal dd As ListBox)
        Dim sdr As SqlDataReader
        sdr = SqlHelper.ExecuteReader(cnstr, CommandType.Text, "Select loccode from tbllocmst")

        While sdr.Read

            dd.Items.Add(sdr("loccode"))
        End While
        sdr.Close()

    End Sub
    ''' <summary>
    ''' Rebuilds the ListView from the reader, with one column per field named after that field. The
    ''' first field becomes the item text and the rest become sub-items. The reader is read to the
    ''' end but not closed, so the caller still owns it.
    ''' </summary>
    Public Sub FillListView(ByRef MyListView As ListView, ByRef myData As SqlDataReader)
        ' Clear removes both the old columns and the old items before the new ones are added.
        MyListView.Clear()
        Dim Col As ColumnHeader
        Dim Item As ListViewItem
        Dim i As Int16
        For i = 0 To myData.FieldCount - 1

            Col = New ColumnHeader()
            Col.Text = myData.GetName(i)

            MyListView.Columns.Add(Col)

        Next

        While myData.Read()

            Item = New ListViewItem()
            ' The first field is converted with CStr without a DBNull check, so a NULL in that
            ' column throws here.
            Item.Text = CStr(myData(0))

            For i = 1 To myData.FieldCount - 1
                ' NULLs in the other fields are shown as empty strings instead of "DBNull" text.
                If myData.IsDBNull(i) Then
                    Item.SubItems.Add("")
                Else
                    Item.SubItems.Add(myData(i).ToString())
                End If
            Next

            MyListView.Items.Add(Item)

        End While

        ' Column widths are fitted to the loaded content only after every row has been added.
        MyListView.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)

    End Sub
    ''' <summary>
    ''' The sum over no matching rows is NULL, which coalesce turns into 0, so a customer with no
    ''' sales returns "0".
    ''' </summary>
    Public Function getcustomersales(ByVal rm As rm) As String
        Dim sales As Object
        sales = SqlHelper.ExecuteScalar(Me.cnstr, CommandType.Text, "Select coalesce(sum(Sales),0) from vw_topmostcustomers where customerid=@customerid", TextParam("@customerid", rm.customerid))
        Return CStr(sales)
    End Function
    Public Function gnchecknumeric(ByVal val As Long) As Boolean
        Dim intval As Object
        Try
            intval = val / 788

            Return True
        Catch ex As Exception

            Return False

        End Try

    End Function
    Public Function savepurchaseorder(ByVal purchasedt As String, ByVal loccode As String, ByVal companycode As String, ByVal vendorid As String, ByVal userid As String, ByVal remark As String, ByVal Paid As Double, ByVal balance As Double, ByVal amount As Double) As String
        Dim prm(11) As SqlParameter
        prm(1) = New SqlParameter("@purchasedt", purchasedt)
        prm(2) = New SqlParameter("@loccode", loccode)
        prm(3) = New SqlParameter("@companycode", companycode)
        prm(4) = New SqlParameter("@vendorid", vendorid)
        prm(5) = New SqlParameter("@userid", userid)
        prm(6) = New SqlParameter("@remark", remark)
        prm(7) = New SqlParameter("@paid", Paid)
        prm(8) = New SqlParameter("@balance", balance)
        prm(9) = New SqlParameter("@amount", amount)

        prm(10) = New SqlParameter("@IDENTITY", SqlDbType.Int)
        ' The output value can only be read after ExecuteNonQuery has run the procedure, which is
        ' why the return reads prm(10) afterwards.
        prm(10).Direction = ParameterDirection.Output
        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "sp_savepurchase", prm)
        Return prm(10).Value.ToString

    End Function
    ''' <summary>
    ''' Same fields as savepurchaseorder, but PURCHASEID is sent as an input to pick the record, and
    ''' no output parameter is used.
    ''' </summary>
    Public Function savepurchaseorder_EDITMODE(ByVal PURCHASEID As String, ByVal purchasedt As String, ByVal loccode As String, ByVal companycode As String, ByVal vendorid As String, ByVal userid As String, ByVal remark As String, ByVal Paid As Double, ByVal balance As Double, ByVal amount As Double) As String
        Dim prm(11) As SqlParameter
        prm(1) = New SqlParameter("@purchasedt", purchasedt)
        prm(2) = New SqlParameter("@loccode", loccode)
        prm(3) = New SqlParameter("@companycode", companycode)
        prm(4) = New SqlParameter("@vendorid", vendorid)
        prm(5) = New SqlParameter("@userid", userid)
        prm(6) = New SqlParameter("@remark", remark)
        prm(7) = New SqlParameter("@paid", Paid)
        prm(8) = New SqlParameter("@balance", balance)
        prm(9) = New SqlParameter("@amount", amount)

        prm(10) = New SqlParameter("@PURCHASEID", PURCHASEID)

        SqlHelper.ExecuteNonQuery(cnstr, CommandType.StoredProcedure, "sp_savepurchase_EDITMODE", prm)


    End Function

	''' <summary>
	''' Writes the bill to inv.txt in the startup folder, overwriting any earlier file. It then
	''' launches inv.bat and shows FrmPrinting as a modal dialog, so the caller waits until that
	''' dialog closes. Lines with the same product, rate, discount and tax rate are merged, with
	''' their quantities and amounts summed.
	''' </summary>
	Public Function printBill_old(ByVal Billno As String)
		Dim fstr As New FileStream(System.Windows.Forms.Application.StartupPath.ToString & "\\inv.txt", FileMode.Create)
		Dim sw As New StreamWriter(fstr)
		Dim sdr As SqlDataReader
		Dim rmdb As New rmdb
		Dim sdr2 As SqlDataReader
		Dim frm As FrmPrinting
		' Two readers are opened before anything is written. The grouped item lines come from the
		' first, and the bill number, date and table name come from the first row of the second.
		sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select Productname,sum(qty) as Qty,rate,discount,taxrate,Sum(amount) as Amount from vw_billprinting where billno=@billno group by Productname,rate,discount,taxrate", TextParam("@billno", Billno))
		sdr2 = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select * from vw_billprinting where billno=@billno", TextParam("@billno", Billno))
		sw.WriteLine("{0,15}", "==Dine Master Demo ===")
		sw.WriteLine("{0,15}", "==Please Purchase the Software ")
		sw.WriteLine("{0,15}", "== To Print your Restaurant Info here ==")
		' The result of Read is not checked. A bill number with no rows makes the next field
		' access throw.
		sdr2.Read()
		sw.WriteLine("-----------------------------------------------------------------------")
		' Each {n,w} pads a value to the right within w characters. With "{1,7}", the value "42"
		' is printed as five spaces followed by 42.
		sw.WriteLine("{0,7}{1,7} {2,10}{3,10},{4,10}{5,10}", "BILL NO:", sdr2("bILLNO"), " Bill Date:", sdr2("Billdt1"), "Table:", sdr2("tblname"))
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", "Item", "Qty", "Rate", "Disc(%) ", "TaxRate(%) ", "Amount")
		sdr2.Close()
		sw.WriteLine("-----------------------------------------------------------------------")
		While sdr.Read

			sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", sdr("productname"), sdr("qty"), sdr("rate"), sdr("discount"), sdr("taxrate"), sdr("Amount"))


		End While
		sdr.Close()
		sw.WriteLine("-----------------------------------------------------------------------")
		sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select sum(amount) as Totamt from vw_billprinting where billno=@billno", TextParam("@billno", Billno))
		sdr.Read()
		' Math.Round with no mode rounds halves to the even neighbour, so 10.5 prints as 10 and
		' 11.5 as 12.
		sw.WriteLine("{0,35}{1,7}{2,10}", "Grand Total Rs:", ":", Math.Round(sdr("totamt")))
		sdr.Close()
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("T H A N K S ...  V I S I T   A G A I N .")
		sw.WriteLine("")
		sw.WriteLine("E & O.E")
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("Dine Master Restaurant POS | Email: hello@posvendor.example ")
		sw.WriteLine("                                            ")
		sw.WriteLine("-----------------------------------------------------------------------")

		' The writer and stream are closed before the batch file starts, so inv.txt is fully
		' flushed when it is read.
		sw.Close()
		fstr.Close()
		System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath.ToString & "\\inv.bat")
		frm = New FrmPrinting
		frm.ShowDialog()
	End Function
	''' <summary>
	''' Same flow as printBill_old, but the tax-rate column is left out of the item table. An
	''' "Inclusive of All Taxes" line is added under the total.
	''' </summary>
	Public Function printBill(ByVal Billno As String)
		Dim fstr As New FileStream(System.Windows.Forms.Application.StartupPath.ToString & "\\inv.txt", FileMode.Create)
		Dim sw As New StreamWriter(fstr)
		Dim sdr As SqlDataReader
		Dim rmdb As New rmdb
		Dim sdr2 As SqlDataReader
		Dim frm As FrmPrinting
		sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select Productname,sum(qty) as Qty,rate,discount,taxrate,Sum(amount) as Amount from vw_billprinting where billno=@billno group by Productname,rate,discount,taxrate", TextParam("@billno", Billno))
		sdr2 = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select * from vw_billprinting where billno=@billno", TextParam("@billno", Billno))
		sw.WriteLine("{0,15}", "==DineMaster Demo ===")
		sw.WriteLine("{0,15}", "==Please Purchase the Software ")
		sw.WriteLine("{0,15}", "== To Print your Restaurant Info here ==")
		sdr2.Read()
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("{0,7}{1,7} {2,10}{3,10},{4,10}{5,10}", "BILL NO:", sdr2("bILLNO"), " Bill Date:", sdr2("Billdt1"), "Table:", sdr2("tblname"))
		sw.WriteLine("-----------------------------------------------------------------------")
		' Five columns here against six in printBill_old, so the header and item lines use one
		' format with matching widths.
		sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}", "Item", "Qty", "Rate", "Disc(%) ", "Amount")
		sdr2.Close()
		sw.WriteLine("-----------------------------------------------------------------------")
		While sdr.Read

			sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}", sdr("productname"), sdr("qty"), sdr("rate"), sdr("discount"), sdr("Amount"))


		End While
		sdr.Close()
		sw.WriteLine("-----------------------------------------------------------------------")
		sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select sum(amount) as Totamt from vw_billprinting where billno=@billno", TextParam("@billno", Billno))
		sdr.Read()
		' The total is summed from the same view and bill number as the item lines and is rounded
		' half-to-even like printBill_old.
		sw.WriteLine("{0,35}{1,7}{2,10}", "Grand Total Rs:", ":", Math.Round(sdr("totamt")))
		sdr.Close()
		sw.WriteLine("-------------------(Inclusive of All Taxes)-----")
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("T H A N K S ...  V I S I T   A G A I N .")
		sw.WriteLine("")
		sw.WriteLine("E & O.E")
		sw.WriteLine("-----------------------------------------------------------------------")
		sw.WriteLine("DineMaster Restaurant POS | Email: hello@posvendor.example")
		sw.WriteLine("                                        ")
		sw.WriteLine("-----------------------------------------------------------------------")

		sw.Close()
		fstr.Close()
		System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath.ToString & "\\inv.bat")
		frm = New FrmPrinting
		frm.ShowDialog()
	End Function
''' <summary>
''' Prints a kitchen order ticket the same way the bill methods print bills. It uses the KOT views,
''' writes kot.txt, launches kot.bat and shows FrmPrinting modally. Item lines are printed one per
''' detail row, without grouping.
''' </summary>
Public Function printkot(ByVal kotno As String)
        Dim fstr As New FileStream(System.Windows.Forms.Application.StartupPath.ToString & "\\kot.txt", FileMode.Create)
        Dim sw As New StreamWriter(fstr)
        Dim sdr As SqlDataReader
        Dim rmdb As New rmdb
        Dim sdr2 As SqlDataReader
        Dim frm As FrmPrinting
        sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select * from vw_kotdtls where kotno=@kotno", TextParam("@kotno", kotno))
        sdr2 = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select * from vw_kotprint where kotno=@kotno", TextParam("@kotno", kotno))
        sw.WriteLine("{0,15}", "The DEMO Cafe")
        sw.WriteLine("{0,15}", "[ K. O . T]")
        ' The header fields come from the first vw_kotprint row, without checking that a row was
        ' read.
        sdr2.Read()
        sw.WriteLine("-----------------------------------------------------------------------")
        sw.WriteLine("{0,7}{1,7} {2,10}{3,10},{4,10}{5,10}", "Kot NO:", sdr2("Kotno"), " Kot Date: ", sdr2("kotdt"), "Table:", sdr2("tblname"))
        sw.WriteLine("-----------------------------------------------------------------------")
        sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", "Item", "Qty", "Rate", "Disc(%) ", "TaxRate(%) ", "Amount")
        sdr2.Close()
        sw.WriteLine("-----------------------------------------------------------------------")
        While sdr.Read

            sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", sdr("productname"), sdr("qty"), sdr("rate"), sdr("discount"), sdr("taxrate"), sdr("Amount"))


        End While
        sdr.Close()
        sw.WriteLine("-----------------------------------------------------------------------")
        ' The total is the sum of amount over the same KOT's detail rows, rounded half-to-even.
        sdr = SqlHelper.ExecuteReader(rmdb.getConnection, CommandType.Text, "Select sum(amount) as Totamt from vw_kotdtls where kotno=@kotno", TextParam("@kotno", kotno))
        sdr.Read()
        sw.WriteLine("{0,35}{1,7}{2,10}", "Grand Total Rs:", ":", Math.Round(sdr("totamt")))
        sdr.Close()
        sw.WriteLine("-----------------------------------------------------------------------")
        sw.WriteLine("")


        ' The file is closed before kot.bat is started, so the ticket text is complete when it is
        ' read.
        sw.Close()
        fstr.Close()
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath.ToString & "\\kot.bat")
        frm = New FrmPrinting
        frm.ShowDialog()
    End Function
End Class
