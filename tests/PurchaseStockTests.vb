''' <summary>
''' Purchase (Stock Items) with its search, update, delete and Print P.O through fndpurchase;
''' Purchase Order Receipt (printpo) and Stock Status (frm_sssr), opened from mainfrm's menus.
''' </summary>
Public Class PurchaseStockTests

    ''' <summary>
    ''' Maps each item code made by NewItem to its item name. AddLine picks items in the drop-down
    ''' by this name, so it works only for items that NewItem made on this test instance.
    ''' </summary>
    Private Names As New Dictionary(Of Decimal, String)

    ''' <summary>An active stock item of the given unit, made as the stock item master does; returns its code.</summary>
    Private Function NewItem(ByVal uom As String) As Decimal
        Dim name = Unique("si")
        Call New rmsDataSet1TableAdapters.tblstockitemmstTableAdapter().Insert(name, 0, 1, uom, Nothing)
        ' The new item's code is read back by searching the item master for the name just
        ' inserted; (0) takes the first row with that name, so the name must not already be in the
        ' table.
        Dim code = CDec(Query("select Itemcode, Itemname from tblstockitemmst").Select("Itemname='" & name & "'")(0)("Itemcode"))
        Names(code) = name
        Return code
    End Function

    Private Function NewVendor() As String
        Dim name = Unique("vn")
        ' The vendor goes straight into the vendor master through its table adapter. Only its name
        ' is returned, because the purchase form is given the vendor as the text of its vendor
        ' box.
        Call New rmsDataSet1TableAdapters.tblvendormstTableAdapter().Insert(name, "", 1, 1, 0)
        Return name
    End Function

    ''' <summary>The purchase form that mainfrm's menu opens (an MDI child, maximized).</summary>
    Private Function Purchase() As purchase
        Open(Main)
        Main.PurchaseStockItemsToolStripMenuItem.PerformClick()
        ' Cleared after the menu click, so later assertions see only the messages raised by
        ' actions on the purchase form.
        Messages.Clear()
        Return Child(Of purchase)()
    End Function

    ''' <summary>Lets purchase's timer bring the balance up to date.</summary>
    Private Sub Tick()
        ' Five rounds of a 50 ms sleep plus DoEvents (about 250 ms) pump the UI message queue so
        ' the timer can run. Without this, lblbalance may still hold an old value when it is read
        ' or when the purchase is saved.
        For i = 1 To 5
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Adds a line of the given item, qty and rate as a user does.</summary>
    Private Sub AddLine(ByVal f As purchase, ByVal item As Decimal, ByVal qty As String, ByVal rate As String)
        ' FindStringExact gives -1 for a name that isn't listed, which leaves no item selected.
        ' Button2 then adds the line from the selected item, qty and rate together.
        f.ddstockitem.SelectedIndex = f.ddstockitem.FindStringExact(Names(item))
        f.txtqty.Text = qty
        f.txtrate.Text = rate
        f.Button2.PerformClick()
    End Sub

    ''' <summary>Saves a purchase of the lines (item, qty, rate), paid in full, through the form; returns its number.</summary>
    Private Function SavePurchase(ByVal ParamArray lines As Decimal()()) As Decimal
        ' Each entry of lines is {item code, qty, rate}. Qty and rate are passed through CStr, so
        ' they reach the text boxes as typed text.
        Dim vendor = NewVendor(), remark = Unique("pr")
        Dim f = Purchase()
        f.ddvendor.Text = vendor
        For Each l In lines
            AddLine(f, l(0), CStr(l(1)), CStr(l(2)))
        Next
        ' Copying the amount into paid pays in full, so the balance the timer works out is zero.
        f.txtpaid.Text = f.lblamount.Text
        f.txtremark.Text = remark
        Tick()
        f.Button3.PerformClick()
        ' The form's save gives the test no number, so the saved header is found again by its
        ' remark, and its PurchaseID is returned.
        Return CDec(Header(remark)("PurchaseID"))
    End Function

    Private Function Header(ByVal remark As String) As DataRow
        ' Single throws when no row or more than one row has this remark, so a failed save or a
        ' reused remark fails here.
        Return Query("select * from vw_purchaseorders").Select("Remark='" & remark & "'").Single()
    End Function

    Private Function Lines(ByVal id As Decimal) As Decimal()()
        ' Returns one {itemcode, qty, amount} per detail line, sorted by item code. Amount is qty
        ' × rate, e.g. 4 × 2.5 = 10.
        Return Query("select * from vw_purchasedtls").Select("purchaseid=" & id, "itemcode").Select(Function(r) New Decimal() {CDec(r("itemcode")), CDec(r("qty")), CDec(r("amount"))}).ToArray()
    End Function

    ''' <summary>The stock entries of an item: (qty in, purchase number) each.</summary>
    Private Function Ledger(ByVal item As Decimal) As Decimal()()
        ' Returns one {qtyin, DocrefNo} per ledger row of the item. Tests compare whole arrays, so
        ' any extra or missing entry fails.
        Return Query("select Itemcode, qtyin, DocrefNo from tblstockledger").Select("Itemcode=" & item).Select(Function(r) New Decimal() {CDec(r("qtyin")), CDec(r("DocrefNo"))}).ToArray()
    End Function

    ''' <summary>Enters the fndpurchase grid row of a purchase, as a user's click does.</summary>
    Private Sub Pick(ByVal fnd As fndpurchase, ByVal id As Decimal)
        ' Cell 2 of the search grid holds the purchase number, and Single requires exactly one row
        ' with it.
        Dim row = fnd.dg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CDec(r.Cells(2).Value) = id)
        ' Setting CurrentCell moves the selection as a click does. The assert then checks that
        ' fndpurchase took the number, as text, into SelKey.
        fnd.dg.CurrentCell = row.Cells(2)
        Assert.Equal(id.ToString, fnd.SelKey)
    End Sub

    Private Function ReportRows(ByVal crv As CrystalDecisions.Windows.Forms.CrystalReportViewer) As DataTable
        ' The report's rows are read from the viewer's first child control, cast to a DataGridView
        ' whose DataSource is a DataTable. Any other first control makes the cast throw.
        Return CType(CType(crv.Controls(0), DataGridView).DataSource, DataTable)
    End Function

    <Fact>
    Public Sub PurchaseSavesItsLinesWithTheNewNumberAndEntersTheStock()
        ' The two items have different units, so the unit column of each grid line can be checked.
        Dim a = NewItem("KG"), b = NewItem("LTR")
        Dim remark = Unique("pr"), vendor = Unique("vn")
        Dim failures As New List(Of String)
        RunUi(Sub()
                  ' Application.ThreadException collects unhandled exceptions from form handlers
                  ' on the UI thread. They are asserted empty after RunUi, so a handler error
                  ' fails the test instead of being swallowed.
                  AddHandler Application.ThreadException, Sub(o, e) failures.Add(e.Exception.Message)
                  Dim f = Purchase()
                  ' A vendor made through the New button's vendor master shows up when the list gets the focus.
                  f.Button1.PerformClick()
                  Assert.Equal("VENDOR MASTER", Messages.Single())
                  Call New rmsDataSet1TableAdapters.tblvendormstTableAdapter().Insert(vendor, "", 1, 1, 0)
                  f.ddvendor.Focus()
                  ' DoEvents lets the focus handler run before the vendor's text is set.
                  Application.DoEvents()
                  f.ddvendor.Text = vendor
                  Assert.Equal(vendor, f.ddvendor.Text)
                  ' Cleared so the message list checked below starts with the qty warning.
                  Messages.Clear()
                  ' An empty qty adds no row and raises the "You must enter Qty" message.
                  AddLine(f, a, "", "2.5")
                  Assert.Equal(0, f.dg.Rows.Count)
                  AddLine(f, a, "4", "2.5")
                  AddLine(f, b, "3", "20")
                  ' Cells(3) holds the line's unit and Cells(5) its amount: 4 × 2.5 = 10.
                  Assert.Equal({"KG", "10"}, {CStr(f.dg.Rows(0).Cells(3).Value), CStr(f.dg.Rows(0).Cells(5).Value)})
                  ' The total is 10 + 3 × 20 = 70.
                  Assert.Equal("70", f.lblamount.Text)
                  f.txtpaid.Text = "50"
                  f.txtremark.Text = remark
                  Tick()
                  ' The balance is 70 − 50 = 20.
                  Assert.Equal("20", f.lblbalance.Text)
                  ' Refusing the due amount saves nothing; confirming it saves.
                  Answer = DialogResult.No
                  f.Button3.PerformClick()
                  Assert.Empty(Query("select Remark from tblpurchasemst").Select("Remark='" & remark & "'"))
                  Answer = DialogResult.Yes
                  f.Button3.PerformClick()
                  ' The due question appears once per save attempt: first refused, then confirmed.
                  ' The success message follows only the confirmed save.
                  Assert.Equal({"You must enter Qty to continue", "Are you sure Rs. '20' is due in this vendor's account !",
                                "Are you sure Rs. '20' is due in this vendor's account !", "Purchase Order saved  Sucessfully!"}, Messages)
                  ' Save opens the next purchase form beside this one, usable inside mainfrm.
                  Dim nxt = Main.MdiChildren.OfType(Of purchase)().Single(Function(p) p IsNot f)
                  Assert.True(nxt.Visible AndAlso nxt.Button3.Enabled AndAlso nxt.Width <= Main.Width)
              End Sub)
        Assert.Empty(failures)
        Dim m = Header(remark)
        Assert.Equal(vendor, m("vendorname"))
        Assert.Equal({70D, 50D, 20D}, {CDec(m("Amount")), CDec(m("Paid")), CDec(m("Balance"))})
        Dim id = CDec(m("PurchaseID"))
        ' Only the two lines entered, no more, reach the details and the stock.
        Assert.Equal({2, 2}, {Query("select PURCHASEID from tblpurchasedtls").Select("PURCHASEID=" & id).Length,
                              Query("select DocrefNo, DocType from tblstockledger").Select("DocType='PURCHASE' and DocrefNo=" & id).Length})
        ' The expected order (a, then b) matches Lines' sort by item code only while a's code is
        ' the smaller one. Line amounts are 4 × 2.5 = 10 and 3 × 20 = 60.
        Assert.Equal({({a, 4D, 10D}), ({b, 3D, 60D})}, Lines(id))
        ' Each item gets exactly one stock entry, with its qty in and the purchase number as
        ' DocrefNo.
        Assert.Equal({({4D, id})}, Ledger(a))
        Assert.Equal({({3D, id})}, Ledger(b))
    End Sub

    <Fact>
    Public Sub SearchLoadsAPurchaseAndUpdateReentersItsLinesAndStock()
        Dim a = NewItem("KG"), b = NewItem("PCS")
        RunUi(Sub()
                  ' The first purchase is paid in full at 4 × 5 = 20.
                  Dim id = SavePurchase({a, 4, 5})
                  Dim f = Purchase()
                  ' The handler is set up before Button6 is clicked, so the pick runs when the
                  ' search form appears.
                  WhenShown(Of fndpurchase)(Sub(fnd) Pick(fnd, id))
                  f.Button6.PerformClick()
                  ' The loaded purchase shows amount 20, paid 20 and balance 0.
                  Assert.Equal({20D, 20D, 0D}, {CDec(f.lblamount.Text), CDec(f.txtpaid.Text), CDec(f.lblbalance.Text)})
                  Assert.Equal(a, CDec(f.dg.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value))
                  ' The added line is 2 × 15 = 30, so the updated amount is 20 + 30 = 50.
                  AddLine(f, b, "2", "15")
                  f.txtpaid.Text = "50"
                  f.txtremark.Text = "changed" & id
                  Tick()
                  Messages.Clear()
                  f.Button4.PerformClick()
                  Assert.Equal({"Purchase Order Updated Sucessfully!"}, Messages)
                  Dim m = Header("changed" & id)
                  ' Update keeps the same purchase number. Paid 50 against amount 50 leaves a
                  ' balance of 0.
                  Assert.Equal({id, 50D, 50D, 0D}, {CDec(m("PurchaseID")), CDec(m("Amount")), CDec(m("Paid")), CDec(m("Balance"))})
                  Assert.Equal({({a, 4D, 20D}), ({b, 2D, 30D})}, Lines(id))
                  ' Item a still has a single ledger entry of 4, so the update re-entered its
                  ' lines rather than adding to them; a second entry would fail this array
                  ' comparison.
                  Assert.Equal({({4D, id})}, Ledger(a))
                  Assert.Equal({({2D, id})}, Ledger(b))
              End Sub)
    End Sub

    <Fact>
    Public Sub FindPrintsThroughTheChallanAndDeletesAPurchaseOutOfStock()
        ' keep and id are declared outside RunUi so the database checks after it can use them.
        Dim a = NewItem("KG"), keep, id As Decimal
        RunUi(Sub()
                  keep = SavePurchase({a, 1, 3})
                  ' The purchase to delete is 6 × 2 = 12; keep is 1 × 3.
                  id = SavePurchase({a, 6, 2})
                  Dim f = Purchase()
                  ' Set to Yes so the delete confirmation raised by F4 is accepted.
                  Answer = DialogResult.Yes
                  WhenShown(Of fndpurchase)(Sub(fnd)
                                               Pick(fnd, id)
                                               fnd.Button1.PerformClick()
                                               Dim ch = Application.OpenForms.OfType(Of frmchallan)().Single()
                                               ' Button1 opens frmchallan for the picked purchase,
                                               ' and its challanno carries the number as text.
                                               Assert.Equal(id.ToString, ch.challanno)
                                               Assert.NotNull(ReportRows(ch.crv))
                                               ch.Close()
                                               ' F4 is raised through OnKeyDown, as a key press
                                               ' does, to delete the picked purchase.
                                               Raise(fnd, "OnKeyDown", New KeyEventArgs(Keys.F4))
                                               Assert.Equal("Are you sure you want to Delete P.O Receipt '" & id & "'", Messages.Last())
                                               Assert.DoesNotContain(fnd.dg.Rows.Cast(Of DataGridViewRow), Function(r) CDec(r.Cells(2).Value) = id)
                                               ' The deleted row is no longer listed, so the
                                               ' handler ends with keep, a purchase that still
                                               ' exists, selected.
                                               Pick(fnd, keep)
                                           End Sub)
                  f.Button6.PerformClick()
              End Sub)
        Assert.Empty(Query("select PurchaseID from tblpurchasemst").Select("PurchaseID=" & id))
        Assert.Empty(Query("select * from tblpurchasedtls").Select("PURCHASEID=" & id))
        ' A copy of the deleted header goes to tblpurchasemst_DELETED with Userid 1.
        Assert.Equal(1D, CDec(Query("select * from tblpurchasemst_DELETED").Select("PurchaseID=" & id).Single()("Userid")))
        Assert.Equal({({a, 6D, 12D})}, Query("select * from tblpurchasedtls_DELETED").Select("PURCHASEID=" & id).Select(Function(r) New Decimal() {CDec(r("Itemcode")), CDec(r("Qty")), CDec(r("Amount"))}))
        ' Item a's ledger keeps only keep's entry; id's entry of 6 is gone.
        Assert.Equal({({1D, keep})}, Ledger(a))
    End Sub

    <Fact>
    Public Sub PurchaseOrderReceiptShowsThePurchasesBetweenTwoNumbers()
        Dim a = NewItem("KG"), b = NewItem("KG")
        RunUi(Sub()
                  ' The first purchase has a = 1 × 4 = 4 and b = 2 × 3 = 6, a total of 10.
                  Dim first = SavePurchase({a, 1, 4}, {b, 2, 3})
                  Dim last = SavePurchase({b, 5, 1})
                  Dim after = SavePurchase({a, 7, 1})
                  Main.PurchaseOrderReceiptToolStripMenuItem.PerformClick()
                  Dim f = Child(Of printpo)()
                  ' A start date of yesterday keeps today's purchases in both lists.
                  f.fromdt.Value = Date.Today.AddDays(-1)
                  Dim ids = CType(f.ddfrom.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CDec(r("purchaseid")))
                  Assert.Contains(first, ids)
                  Assert.Contains(after, ids)
                  Assert.Equal(ids, CType(f.ddto.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CDec(r("purchaseid"))))
                  f.ddfrom.SelectedValue = CLng(first)
                  f.ddto.SelectedValue = CLng(last)
                  f.Button1.PerformClick()
                  Dim rows = ReportRows(f.crv).Rows.Cast(Of DataRow)
                  ' Every report row lies between first and last inclusive, so after's purchase is
                  ' left out.
                  Assert.True(rows.All(Function(r) CDec(r("PurchaseID")) >= first AndAlso CDec(r("PurchaseID")) <= last))
                  ' Rows of other tests' items are filtered out, then sorted by purchase number
                  ' and item code to match the expected order.
                  Dim mine = rows.Where(Function(r) {a, b}.Contains(CDec(r("Itemcode")))).OrderBy(Function(r) r("PurchaseID")).ThenBy(Function(r) r("Itemcode"))
                  Assert.Equal({({first, a, 1D, 4D}), ({first, b, 2D, 6D}), ({last, b, 5D, 5D})},
                               mine.Select(Function(r) New Decimal() {CDec(r("PurchaseID")), CDec(r("Itemcode")), CDec(r("Qty")), CDec(r("Amount"))}))
                  ' Total_amt of the first purchase is 4 + 6 = 10.
                  Assert.Equal(10D, CDec(mine.First()("Total_amt")))
              End Sub)
    End Sub

    <Fact>
    Public Sub StockStatusShowsEachItemsQtyInOutAndClosing()
        Dim a = NewItem("KG")
        ' A SALE ledger row is inserted directly, giving the item 2 out before the purchase of 5
        ' comes in.
        Call New rmsDataSet1TableAdapters.tblstockledgerTableAdapter().Insert(a, 0, 2, 0, 1, 1, 0, "SALE", "SALE", Date.Today)
        RunUi(Sub()
                  SavePurchase({a, 5, 3})
                  Main.StockStatusToolStripMenuItem.PerformClick()
                  Dim f = Application.OpenForms.OfType(Of frm_sssr)().Single()
                  Dim r = ReportRows(f.crv).Select("Itemcode=" & a).Single()
                  ' The closing qty is 5 in − 2 out = 3.
                  Assert.Equal({5D, 2D, 3D}, {CDec(r("Inqty")), CDec(r("Outqty")), CDec(r("closingqty"))})
              End Sub)
    End Sub
End Class
