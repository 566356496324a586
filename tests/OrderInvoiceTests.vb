''' <summary>
''' Order, find-order, invoice, re-print and challan jobs, opened from mainfrm as a user does.
''' </summary>
Public Class OrderInvoiceTests
    ''' <summary>Test data: a 5% tax, products A (100) and B (40), a supplier and a customer.</summary>
    Private Class Data
        ''' <summary>
        ''' The fields are Object because they hold values taken straight from typed rows and query
        ''' results. They are later compared through CStr or CDec, or handed to SelectedValue.
        ''' </summary>
        Public Name, Cust, ProdA, ProdB, Supplier As Object
    End Class

    Private Function NewData() As Data
        ' The ticks make one unique prefix. It names the tax, the supplier and the customer, and
        ' with "A" or "B" appended, the two products.
        Dim d As New Data With {.Name = "ORD" & DateTime.Now.Ticks}
        Dim taxes As New dstaxmst
        Dim tax = taxes.Tbltaxmst.NewTbltaxmstRow()
        tax.TaxDesc = d.Name : tax.TaxRate = 5 : tax.Flag = 0
        taxes.Tbltaxmst.AddTbltaxmstRow(tax)
        ' Update inserts the tax row and puts the generated TaxCode into it, which the products
        ' below use.
        Call New dstaxmstTableAdapters.TbltaxmstTableAdapter().Update(taxes.Tbltaxmst)
        Dim db As New rmdb
        For Each p In {"A", "B"}
            ' Product A costs 100 and B 40, both under the 5 % tax.
            db.CreatePRoduct(New product With {.ProductName = d.Name & p, .TaxCode = CStr(tax.TaxCode), .ProductRate = If(p = "A", 100, 40), .Status = "0"})
        Next
        Dim sup As New DSSUPPLIERMASTER
        Dim s = sup.TBLSUPPLIERMST.NewTBLSUPPLIERMSTRow()
        s.SUPPLIERNAME = d.Name : s.MOBILENO = 1 : s.FLAG = 0
        sup.TBLSUPPLIERMST.AddTBLSUPPLIERMSTRow(s)
        ' As with the tax, the generated SUPPLIERID is read from the row after Update.
        Call New DSSUPPLIERMASTERTableAdapters.TBLSUPPLIERMSTTableAdapter().Update(sup.TBLSUPPLIERMST)
        d.Supplier = CLng(s.SUPPLIERID)   ' the list's values are Int64 (bigint), as Mono's SelectedValue needs
        db.CreateCustomer(New rm With {.CustomerName = d.Name, .Deladdressline1 = "1 Lane", .Deladdressline2 = "Town", .Remark = "spicy", .loccode = "1", .companycode = "1"})
        ' The customer id and the product codes are found by the unique name, taking the first
        ' column of the first match.
        d.Cust = Query("select CUSTOMERID, CustomerName from tblcustomermst").Select("CustomerName = '" & d.Name & "'")(0)(0)
        Dim prods = Query("select ProductCode, ProductName from tblproductmst")
        d.ProdA = prods.Select("ProductName = '" & d.Name & "A'")(0)(0)
        d.ProdB = prods.Select("ProductName = '" & d.Name & "B'")(0)(0)
        Return d
    End Function

    ''' <summary>Picks the customer through fndcustomer (Search) with F10 on its row, as a user does.</summary>
    Private Sub PickCustomer(ByVal f As frmorder, ByVal d As Data)
        ' The handler is registered before Button2 opens the search. It filters by the customer's
        ' name, selects the first row and presses F10 there.
        WhenShown(Of fndcustomer)(Sub(fnd)
                                      fnd.txtcustomername.Text = CStr(d.Name)
                                      fnd.dg.CurrentCell = fnd.dg(2, 0)
                                      Raise(fnd.dg, "OnKeyDown", New KeyEventArgs(Keys.F10))
                                  End Sub)
        f.Button2.PerformClick()
        ' Both the order form and the main window must be usable again once the search closes.
        Assert.True(f.Enabled AndAlso Main.Enabled)
    End Sub

    ''' <summary>
    ''' PickOrder is passed with AddressOf and takes only the form, so the name it searches for
    ''' comes from this field, which must be set before the search opens.
    ''' </summary>
    Private PickName As String

    Private Sub PickOrder(ByVal fnd As fndorders)
        fnd.txtfind.Text = PickName
        fnd.dg.CurrentCell = fnd.dg(0, 0)
        fnd.btnselect.PerformClick()
    End Sub

    Private Sub AddLine(ByVal f As frmorder, ByVal code As Object, ByVal qty As String, ByVal disc As String)
        ' The product is chosen by its code through SelectedValue, not by typed text.
        f.cmbproductcode.SelectedValue = code
        f.txtqty.Text = qty
        f.txtdiscount.Text = disc
        f.Button1.PerformClick()
    End Sub

    ''' <summary>An order form as the Food On Call entry opens it: a maximized MDI child of mainfrm.</summary>
    Private Function NewOrder() As frmorder
        Open(Main)
        Main.OptionsToolStripMenuItem.PerformClick()
        Return Child(Of frmorder)()
    End Function

    ''' <summary>Saves an order of one line A x2 at 10% off (189.00) with delivery 30.</summary>
    Private Function SaveOrder(ByVal d As Data, ByVal counterSale As Boolean) As DataRow
        ' Fills in the customer, one line, delivery 30, the order type and the supplier, then
        ' saves with Button3. counterSale ticks cs, otherwise hd is ticked.
        Dim f = NewOrder()
        PickCustomer(f, d)
        AddLine(f, d.ProdA, "2", "10")
        f.txtdeliverycharges.Text = "30"
        f.cs.Checked = counterSale
        f.hd.Checked = Not counterSale
        f.cmbsupplier.SelectedValue = d.Supplier
        f.Button3.PerformClick()
        ' The saved order is read back from the database by customer id.
        Return Order(d)
    End Function

    Private Function Order(ByVal d As Data) As DataRow
        ' FirstOrDefault gives Nothing when the customer has no order, which the refusal and
        ' delete tests check with Assert.Null.
        Return Query("select * from tblordermst").Select("customerID = " & CStr(d.Cust)).FirstOrDefault()
    End Function

    Private Function Lines(ByVal orderNo As Object) As DataRow()
        Return Query("select * from tblorderdtls").Select("OrderNo = " & CStr(orderNo), "Productcode")
    End Function

    <Fact>
    Public Sub FoodOnCallOrderTotalsLinesAndSave()
        Dim d = NewData()
        RunUi(Sub()
                  Answer = DialogResult.Yes
                  Dim f = NewOrder()
                  PickCustomer(f, d)
                  Assert.Equal(CStr(d.Cust), f.txtcustomerid.Text)
                  Assert.Equal(d.Name, f.lblcustomername.Text)
                  Assert.Equal("1 Lane", f.lbladd1.Text)
                  Assert.Equal("spicy", f.lblremark.Text)
                  ' The new customer's earlier-orders message reports 0 orders.
                  Assert.Contains(Messages, Function(m) m.Contains("Placed Total  0 Orders"))

                  ' quantity and discount take numbers only
                  Dim letter As New KeyPressEventArgs("x"c)
                  ' An x is refused in quantity, while a 7 passes in discount.
                  Raise(f.txtqty, "OnKeyPress", letter)
                  Assert.True(letter.Handled)
                  Dim digit As New KeyPressEventArgs("7"c)
                  Raise(f.txtdiscount, "OnKeyPress", digit)
                  Assert.False(digit.Handled)

                  AddLine(f, d.ProdA, "2", "10")    ' (100 - 10%) x 2 = 180 + 5% tax = 189
                  AddLine(f, d.ProdB, "1", "0")     ' 40 + 2 = 42
                  Assert.Equal(2, f.dg.RowCount)
                  ' Two lines: 189 + 42 = 231.
                  Assert.Equal(231D, CDec(f.lblsubtotal.Text))

                  ' Delete on the grid drops the selected line
                  Dim rowB = f.dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = CStr(d.ProdB)).Index
                  ' B's line is found by its code in column 1; deleting it leaves 231 - 42 = 189.
                  f.dg.CurrentCell = f.dg(1, rowB)
                  Raise(f.dg, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                  Assert.Equal(189D, CDec(f.lblsubtotal.Text))

                  f.txtdeliverycharges.Text = "30"
                  f.txtextra.Text = "5"
                  ' 189 + 30 delivery + 5 extra = 224.
                  Assert.Equal("224", f.lblgrandtotal.Text)
                  f.txtamountreceived.Text = "250"
                  ' The balance is total minus received: 224 - 250 = -26.
                  Assert.Equal("-26", f.lblbalance.Text)

                  f.hd.Checked = True
                  ' Home delivery disables card payment.
                  Assert.False(f.rbcard.Enabled)
                  f.rbcredit.Checked = True
                  f.cmbsupplier.SelectedValue = d.Supplier
                  Raise(f.cmbsupplier, "OnGotFocus", EventArgs.Empty)   ' the user comes back to the supplier box
                  f.Button3.PerformClick()
              End Sub)
        Dim o = Order(d)
        Assert.NotNull(o)
        ' The order is stored unbilled with OrderType 1 and paymode 3 for the credit choice, and
        ' with the charges and total shown on the form.
        Assert.Equal(1D, CDec(o("OrderType")))
        Assert.Equal(0D, CDec(o("Billed")))
        Assert.Equal(3D, CDec(o("paymode")))
        Assert.Equal(CDec(d.Supplier), CDec(o("SupplierID")))
        Assert.Equal(30D, CDec(o("delcharges")))
        Assert.Equal(5D, CDec(o("Excharges")))
        Assert.Equal(224D, CDec(o("GrandTotal")))
        Dim l = Lines(o("OrderNo"))
        ' A single line is stored: A x 2 at 189.
        Assert.Single(l)
        Assert.Equal(CDec(d.ProdA), CDec(l(0)("Productcode")))
        Assert.Equal(2D, CDec(l(0)("Qty")))
        Assert.Equal(189D, CDec(l(0)("amount")))
    End Sub

    <Fact>
    Public Sub OrderWithoutCustomerProductOrQuantityIsRefused()
        Dim d = NewData()
        RunUi(Sub()
                  Dim f = NewOrder()
                  f.txtcustomerid.Text = "x"   ' a letter typed in the customer box is not looked up
                  f.cmbsupplier.SelectedValue = d.Supplier
                  ' An empty quantity is refused before any product check.
                  AddLine(f, d.ProdA, "", "0")
                  Assert.Equal("Enter Qty", f.err1.GetError(f.txtqty))
                  Assert.Equal(0, f.dg.RowCount)
                  TypeInto(f.cmbproductcode, "no such dish")
                  f.txtqty.Text = "1"
                  f.Button1.PerformClick()
                  Assert.Equal("Select a Valid Product", f.err1.GetError(f.cmbproductcode))
                  Assert.Equal(0, f.dg.RowCount)
                  PickCustomer(f, d)
                  ' With a customer but no lines, the save is refused with an error on the product
                  ' box.
                  f.Button3.PerformClick()
                  Assert.Equal("Add at least one product !", f.err1.GetError(f.cmbproductcode))

                  ' A second form has a line but no customer; that refusal is also placed on the
                  ' product box.
                  Dim g = NewOrder()
                  AddLine(g, d.ProdA, "1", "0")
                  g.cmbsupplier.SelectedValue = d.Supplier
                  g.Button3.PerformClick()
                  Assert.Equal("Enter customername", g.err1.GetError(g.cmbproductcode))
                  ' Deleting the only line leaves a subtotal of 0.
                  Answer = DialogResult.Yes
                  g.dg.CurrentCell = g.dg(1, 0)
                  Raise(g.dg, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                  Assert.Equal(0D, CDec(g.lblsubtotal.Text))
              End Sub)
        ' None of the refused saves wrote an order.
        Assert.Null(Order(d))
    End Sub

    <Fact>
    Public Sub FoundOrderReopensUpdatesAndDeletes()
        Dim d = NewData()
        RunUi(Sub()
                  Answer = DialogResult.Yes
                  ' The first save is a home delivery order with line A at 189.
                  Dim no = SaveOrder(d, False)("OrderNo")
                  PickName = CStr(d.Name)
                  Dim f = NewOrder()
                  WhenShown(Of fndorders)(AddressOf PickOrder)
                  ' Button6 opens the order search; PickOrder chooses the order and it loads into
                  ' f.
                  f.Button6.PerformClick()
                  Assert.Equal(CStr(d.Cust), f.txtcustomerid.Text)
                  Assert.Equal(1, CType(f.dgfresh.DataSource, DataTable).Rows.Count)
                  ' The reloaded order shows home delivery, its one line and the 189 subtotal.
                  Assert.True(f.hd.Checked)
                  Assert.Equal(1, f.dg.RowCount)
                  Assert.Equal(189D, CDec(f.lblsubtotal.Text))

                  ' B adds 3 x 40 = 120 plus 6 tax = 126, and once A is removed only that remains.
                  AddLine(f, d.ProdB, "3", "0")     ' 120 + 6 = 126
                  Dim rowA = f.dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = CStr(d.ProdA)).Index
                  f.dg.CurrentCell = f.dg(1, rowA)
                  Raise(f.dg, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                  Assert.Equal(126D, CDec(f.lblsubtotal.Text))
                  ' Button4 saves the changes to the existing order.
                  f.Button4.PerformClick()
                  Assert.Contains("Order Saved Sucessfully", Messages)
                  Dim o = Order(d)
                  ' The number is unchanged, and the total is 126 + 30 delivery kept from the
                  ' first save = 156, still unbilled.
                  Assert.Equal(no, o("OrderNo"))
                  Assert.Equal(156D, CDec(o("GrandTotal")))
                  Assert.Equal(0D, CDec(o("Billed")))
                  Dim l = Lines(no)
                  Assert.Single(l)
                  Assert.Equal(CDec(d.ProdB), CDec(l(0)("Productcode")))
                  Assert.Equal(3D, CDec(l(0)("Qty")))

                  Dim g = NewOrder()
                  WhenShown(Of fndorders)(AddressOf PickOrder)
                  g.Button6.PerformClick()
                  ' frmorder's 1 s timer sets the buttons for edit mode: Delete on, Save off
                  Dim till = Now.AddSeconds(5)
                  ' Polls every 50 ms for up to 5 seconds for the timer to switch the buttons.
                  Do While g.Button3.Enabled AndAlso Now < till
                      Threading.Thread.Sleep(50)
                      Application.DoEvents()
                  Loop
                  Assert.False(g.Button3.Enabled)
                  g.btndelete.PerformClick()
                  Assert.Contains("Order Deleted  Sucessfully", Messages)
              End Sub)
        Assert.Null(Order(d))
    End Sub

    Private Function SpoolAfter(ByVal act As Action) As String
        ' The length before the action marks where new slips start, so only the appended text is
        ' returned.
        Dim spool = IO.Path.Combine(Application.StartupPath, "spool.txt")
        Dim before = If(IO.File.Exists(spool), IO.File.ReadAllText(spool).Length, 0)
        act()
        ' Waits up to about 5 seconds for the file to grow past that mark.
        For i = 1 To 50
            If IO.File.Exists(spool) AndAlso IO.File.ReadAllText(spool).Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(spool).Substring(before)
    End Function

    <Fact>
    Public Sub CounterSaleIsInvoicedListedPrintedAndCancelled()
        Dim d = NewData()
        RunUi(Sub()
                  Answer = DialogResult.Yes
                  ' A counter sale is billed on save: the order and its line carry Billed 1 and a
                  ' bill number is assigned.
                  Dim o = SaveOrder(d, True)
                  Assert.Equal(1D, CDec(o("Billed")))
                  Assert.False(IsDBNull(o("BillNo")))
                  Assert.Equal(1D, CDec(Lines(o("OrderNo"))(0)("Billed")))
                  Dim billno = CStr(o("BillNo"))

                  ' This menu item opens the invoice list as a child of the main window.
                  Main.CascadeToolStripMenuItem.PerformClick()
                  Dim list = Child(Of frminvoicelist)()
                  ' Filtering by the unique customer name leaves only this bill.
                  list.txtfind.Text = CStr(d.Name)
                  Assert.Equal(1, list.dg.RowCount)
                  Assert.Equal(billno, CStr(list.dg.Rows(0).Cells("BillNo").Value))
                  Dim printed = SpoolAfter(Sub() list.btnprint.PerformClick())
                  Assert.Contains("Printing", Messages)
                  ' \b keeps a longer bill number that starts with the same digits from matching.
                  Assert.Matches("BILL NO:\s*" & billno & "\b", printed)
                  Assert.Contains(d.Name & "A", printed)
                  Assert.Contains("189", printed)

                  ' Cancelling removes the bill from the list, sets the order's Flag to 1 and logs
                  ' the bill number in tblcancelledlog.
                  list.btncancel.PerformClick()
                  Assert.Equal(0, list.dg.RowCount)
                  Assert.Equal(1D, CDec(Order(d)("Flag")))
                  Assert.Single(Query("select BillNo from tblcancelledlog").Select("BillNo = " & billno))
              End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceRePrintPrintsTheBillAgain()
        Dim d = NewData()
        RunUi(Sub()
                  Dim billno = CStr(SaveOrder(d, True)("BillNo"))
                  Main.InvoiceRePrintToolStripMenuItem.PerformClick()
                  Dim bills = Child(Of frmviewBills)()
                  ' The reprint list is filtered the same way, and its print must spool the same
                  ' bill number.
                  bills.txtfind.Text = CStr(d.Name)
                  Assert.Equal(1, bills.dg.RowCount)
                  Dim printed = SpoolAfter(Sub() bills.btnprint.PerformClick())
                  Assert.Matches("BILL NO:\s*" & billno & "\b", printed)
              End Sub)
    End Sub

    <Fact>
    Public Sub ChallanButtonShowsTheChallanOfTheOrderPicked()
        Dim d = NewData()
        RunUi(Sub()
                  Dim no = SaveOrder(d, False)("OrderNo")
                  ' This toolbar button opens the order search as a child; choosing an order then
                  ' opens its challan.
                  Main.ToolStripButton3.PerformClick()
                  Dim fnd = Child(Of fndorders)()
                  fnd.txtfind.Text = CStr(d.Name)
                  Assert.Equal(1, fnd.dg.RowCount)
                  fnd.dg.CurrentCell = fnd.dg(0, 0)
                  fnd.btnselect.PerformClick()
                  Application.DoEvents()
                  ' Exactly one challan window is open.
                  Dim ch = Application.OpenForms.OfType(Of frmchallan).Single()
                  Assert.Equal(CStr(no), ch.challanno)
                  ' The viewer's first control is a DataGridView whose DataTable holds the challan
                  ' rows.
                  Dim rows = CType(CType(ch.crv.Controls(0), DataGridView).DataSource, DataTable)
                  Assert.Single(rows.Rows)
                  ' One row for the order's only line, carrying the product name and the delivery
                  ' charge of 30.
                  Assert.Equal(d.Name & "A", rows.Rows(0)("ProductName"))
                  Assert.Equal(30D, CDec(rows.Rows(0)("delcharges")))
              End Sub)
    End Sub
End Class
