''' <summary>
''' Sales Summary, Sales Register and Productwise Sales Summary (Reports menu) on bills made through
''' rmdb's order calls as frmorder makes them (a counter sale is billed on save, its grand total taking a delivery charge of 1); BackUp (Settings).
''' </summary>
Public Class ReportTests

    ''' <summary>A product of the given rate, made as FRMPRODUCT does; returns its code.</summary>
    Private Function NewProduct(ByVal rate As Decimal) As String
        ' The product name takes 12 hex digits of a new Guid, so the test can find its product
        ' again by name.
        Dim name = "rpt" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Call New rmdb().CreatePRoduct(New product With {.ProductName = name, .TaxCode = "1", .ProductRate = rate, .Status = "0"})
        ' The code is read back by name and returned as a string.
        Return CStr(Query("select ProductCode, ProductName from tblproductmst").Select("ProductName='" & name & "'")(0)("ProductCode"))
    End Function

    ''' <summary>
    ''' Saves an order of the given lines (product code, qty, rate) as frmorder does: a counter sale
    ''' (billed "1") is billed at once, for no customer (0), so no other test's customer gets these
    ''' orders. Returns the order's row of tblordermst.
    ''' </summary>
    Private Function Order(ByVal lines As Object()(), Optional ByVal billed As String = "1", Optional ByVal loc As String = "1", Optional ByVal paymode As Long = 1) As DataRow
        Dim db As New rmdb
        ' The seed groups the temporary lines and is passed to saveorder. The order is then found
        ' by this seed in REFDOCNO.
        Dim seed = db.getSeed("TMP_ORD")
        Dim total As Decimal = 0
        For Each l In lines
            Dim p As New product With {.seed = seed, .Productcode = CStr(l(0)), .Qty = CDec(l(1)), .Rate = CDec(l(2)), .disc = 0, .Taxrate = 0, .Taxamount = 0}
            ' Each line's amount is qty × rate, with no discount or tax. The total sums these
            ' amounts.
            p.amount = p.Qty * p.Rate
            total += p.amount
            db.SavetmpOrderdtls(p)
        Next
        ' Ordertype is 2 when billed is "1" and 1 otherwise. GrandTotal adds the delivery charge
        ' of 1, e.g. 2 × 10 + 1 × 10 = 30 gives 31.
        Dim h As New rm With {.customerid = "0", .userid = 1, .supplierid = 1, .Ordertype = If(billed = "1", 2, 1), .companycode = "1", .loccode = loc,
                              .state = billed, .paymode = paymode, .delcharges = 1, .excharges = 0, .GrandTotal = total + 1, .tableid = 0}
        db.saveorder(New product With {.seed = seed}, h)
        ' (0) takes the first order row whose REFDOCNO equals the seed.
        Return Query("select OrderNo, REFDOCNO, BillNo, GrandTotal, Billed from tblordermst").Select("REFDOCNO=" & seed)(0)
    End Function

    Private Function Rows(ByVal dg As DataGridView) As DataTable
        Return CType(dg.DataSource, DataTable)
    End Function

    Private Function Num(ByVal v As Object) As Decimal
        ' DBNull counts as 0, so sums over days without bills still add.
        Return If(IsDBNull(v), 0D, CDec(v))
    End Function

    ''' <summary>Today's bill count and amount in the Sales Summary, with its total label.</summary>
    Private Function Summary(ByVal f As frmsalessummary) As Decimal()
        f.Button1.PerformClick()
        Dim dt = Rows(f.dg)
        ' The summary is expected to hold at most one row, today's.
        Assert.True(dt.Rows.Count <= 1)
        ' With no bills yet today, {0, 0} is returned so the before/after comparison still works.
        If dt.Rows.Count = 0 Then Return {0, 0}
        Assert.Equal(Date.Today, CDate(dt.Rows(0)("BillDate")).Date)
        ' The total label must show the same amount as the row.
        Assert.Equal("Total : " & dt.Rows(0)("Amount").ToString, f.lbltotal.Text)
        Return {Num(dt.Rows(0)("Bills")), Num(dt.Rows(0)("Amount"))}
    End Function

    <Fact>
    Public Sub SalesSummaryCountsTodaysBillsAndTotals()
        RunUi(Sub()
                  Open(Main)
                  Main.TileVerticalToolStripMenuItem.PerformClick()
                  Dim f = Child(Of frmsalessummary)()
                  Dim before = Summary(f)
                  Dim p = NewProduct(10)
                  Order({New Object() {p, 2, 10}, New Object() {p, 1, 10}})
                  Order({New Object() {p, 1, 5.5D}}, paymode:=2)
                  Dim after = Summary(f)
                  Assert.Equal(before(0) + 2, after(0))
                  ' The two bills add 30 + 1 = 31 and 5.5 + 1 = 6.5.
                  Assert.Equal(before(1) + 31 + 6.5D, after(1))
              End Sub)
    End Sub

    <Fact>
    Public Sub SalesRegisterListsEachBillOnceWithItsTotal()
        RunUi(Sub()
                  Open(Main)
                  Main.SalesRegisterToolStripMenuItem.PerformClick()
                  Dim f = Child(Of frmsalesRegister)()
                  Dim p = NewProduct(7)
                  Dim q = NewProduct(3)
                  ' The bill is 2 × 7 + 1 × 3 = 17, plus the delivery charge of 1, for 18.
                  Dim b = Order({New Object() {p, 2, 7}, New Object() {q, 1, 3}}, paymode:=2)
                  f.Button1.PerformClick()
                  Dim dt = Rows(f.dg)
                  ' The bill must appear once only, not once per product line.
                  Dim mine = dt.Select("BillNo=" & b("BillNo").ToString)
                  Assert.Single(mine)
                  Assert.Equal(18D, CDec(mine(0)("GrandTotal")))
                  Assert.Equal(Date.Today, CDate(mine(0)("Billdt")).Date)
                  ' Paymode 2 is shown as Card.
                  Assert.Equal("Card", mine(0)("PaymodeName"))
                  ' The label counts every row and sums GrandTotal over all of them.
                  Assert.Equal("Bills : " & dt.Rows.Count & "   Total : " & dt.Compute("Sum(GrandTotal)", "").ToString, f.lbltotal.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub ProductwiseSalesSumsQtyAndAmountPerProduct()
        RunUi(Sub()
                  Open(Main)
                  Main.ProductwiseSalesSummaryToolStripMenuItem.PerformClick()
                  Dim f = Child(Of frmproductwiseSales)()
                  Dim p = NewProduct(4)
                  Dim q = NewProduct(6)
                  Order({New Object() {p, 2, 4}, New Object() {q, 1, 6}})
                  ' Product p sums qty 2 + 3 = 5 and amount 8 + 12 = 20. The product amount leaves
                  ' out the delivery charge.
                  Order({New Object() {p, 3, 4}})
                  f.Button1.PerformClick()
                  Dim dt = Rows(CType(f.crv.Controls(0), DataGridView))
                  Dim name = Query("select ProductCode, ProductName from tblproductmst").Select("ProductCode=" & p)(0)("ProductName")
                  Dim mine = dt.Select("ProductName='" & name.ToString & "'")
                  Assert.Single(mine)
                  Assert.Equal(5D, CDec(mine(0)("Qty")))
                  Assert.Equal(20D, CDec(mine(0)("Amount")))
              End Sub)
    End Sub

    ''' <summary>
    ''' Cancelled bills, orders not billed, other locations' bills and other dates are left out of
    ''' all three reports.
    ''' </summary>
    <Fact>
    Public Sub ReportsLeaveOutCancelledUnbilledOtherLocationAndOtherDates()
        RunUi(Sub()
                  Open(Main)
                  Main.TileVerticalToolStripMenuItem.PerformClick()
                  Dim s = Child(Of frmsalessummary)()
                  Main.SalesRegisterToolStripMenuItem.PerformClick()
                  Dim r = Child(Of frmsalesRegister)()
                  Main.ProductwiseSalesSummaryToolStripMenuItem.PerformClick()
                  Dim w = Child(Of frmproductwiseSales)()
                  Dim before = Summary(s)
                  Dim p = NewProduct(9)
                  Dim cancelled = Order({New Object() {p, 1, 9}})
                  ' The bill number is passed to cancelinvoice as the product's seed.
                  Call New rmdb().cancelinvoice(New product With {.seed = CLng(cancelled("BillNo"))}, New rm With {.userid = 1})
                  Dim unbilled = Order({New Object() {p, 1, 9}}, billed:="0")
                  ' An order that isn't billed gets no BillNo, so it can't appear in the register.
                  Assert.True(IsDBNull(unbilled("BillNo")))
                  Dim other = Order({New Object() {p, 1, 9}}, loc:="2")
                  Dim after = Summary(s)
                  ' The summary's count and amount are unchanged by all three orders.
                  Assert.Equal(before(0), after(0))
                  Assert.Equal(before(1), after(1))
                  r.Button1.PerformClick()
                  ' Neither the cancelled bill nor the bill at location 2 is listed.
                  Assert.Empty(Rows(r.dg).Select("BillNo in (" & cancelled("BillNo").ToString & "," & other("BillNo").ToString & ")"))
                  w.Button1.PerformClick()
                  Dim name = Query("select ProductCode, ProductName from tblproductmst").Select("ProductCode=" & p)(0)("ProductName")
                  Assert.Empty(Rows(CType(w.crv.Controls(0), DataGridView)).Select("ProductName='" & name.ToString & "'"))
                  ' a bill of today is outside a range that ends yesterday
                  Dim b = Order({New Object() {p, 1, 9}})
                  ' A range ending yesterday must leave out a bill made today.
                  r.fromdt.Value = Date.Today.AddDays(-3)
                  r.todt.Value = Date.Today.AddDays(-1)
                  r.Button1.PerformClick()
                  Assert.Empty(Rows(r.dg).Select("BillNo=" & b("BillNo").ToString))
              End Sub)
    End Sub

    <Fact>
    Public Sub BackupWritesTheTablesRowsToTheChosenFile()
        ' The backup file gets a Guid name in the temp folder and is deleted after the test.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "rmbackup" & Guid.NewGuid().ToString("N") & ".xml")
        RunUi(Sub()
                  Dim p = NewProduct(12)
                  Open(Main)
                  WhenShown(Of backup)(Sub(b)
                                           ' The first click, with an empty file box, gives the
                                           ' "Choose the backup file first" message and writes
                                           ' nothing.
                                           b.Button2.PerformClick()
                                           Assert.False(IO.File.Exists(file))
                                           b.txtfile.Text = file
                                           b.Button2.PerformClick()
                                       End Sub)
                  ' The handler is set up before the menu click that shows the backup form.
                  Main.BackUpToolStripMenuItem.PerformClick()
                  Assert.Contains("Choose the backup file first", Messages)
                  Assert.Contains("Backup saved to " & file, Messages)
                  Dim ds As New DataSet
                  ' The XML is read back, and its tables are named after the database tables.
                  ds.ReadXml(file)
                  Assert.Single(ds.Tables("tblproductmst").Select("ProductCode=" & p))
                  Assert.True(ds.Tables("tblordermst") IsNot Nothing)
              End Sub)
        IO.File.Delete(file)
    End Sub
End Class
