Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Dine-in jobs from mainfrm's Restaurant Billing entry (Frmtablebooking): the table board, a new
''' KOT, a table's KOT list, swap table, a table's items billed through frmorder, and the printer
''' slips (the stand-in .bat files append to spool.txt beside the program).
''' </summary>
Public Class DineInTests

    ''' <summary>
    ''' Under dotnet test the program runs in the test host, whose folder (Application.StartupPath)
    ''' lacks the printer stand-in that the build puts beside the program: it is copied there.
    ''' </summary>
    Private Shared Function NewTable() As String
        ' Each call makes a table with a fresh name. The adapter's Insert hands back no key, so
        ' the new tblid is found again by filtering every table row on that name. It is returned
        ' as text because callers compare it with board cells and paste it into filters such as
        ' "tblid=" & tbl.
        Dim name As String = Unique("T")
        Call New rmsDataSet1TableAdapters.tblloctblmstTableAdapter().Insert(name, 0, 1)
        Return Query("select tblid, tblname from tblloctblmst").Select("tblname='" & name & "'")(0)("tblid").ToString()
    End Function

    ''' <summary>A product at the given rate with a 5 % tax; returns its name.</summary>
    Private Shared Function NewProduct(ByVal rate As Decimal) As String
        ' The tax and the product each get their own unique name, so rows left by other runs never
        ' match the lookups below.
        Dim tax As String = Unique("X"), name As String = Unique("P")
        Call New rmsDataSet1TableAdapters.TbltaxmstTableAdapter().Insert(tax, 5, 0)
        ' Insert returns no key here either, so the generated TaxCode is read back through the
        ' unique description before the product can point at it.
        Dim taxcode = Query("select TaxCode, TaxDesc from Tbltaxmst").Select("TaxDesc='" & tax & "'")(0)("TaxCode")
        Call New rmdb().CreatePRoduct(New product With {.ProductName = name, .TaxCode = taxcode, .ProductRate = rate, .Status = 0})
        Return name
    End Function

    Private Shared Function CodeOf(ByVal product As String) As Long
        ' Indexing (0) on the Select result means an unknown name ends the test with an index
        ' error instead of yielding a zero code.
        Return CLng(Query("select ProductCode, ProductName from tblproductmst").Select("ProductName='" & product & "'")(0)("ProductCode"))
    End Function

    ''' <summary>A saved KOT of one line (no tax) for the table, as kot.vb saves it; returns its number.</summary>
    Private Shared Function MakeKot(ByVal tbl As String, ByVal product As String, ByVal qty As Decimal, ByVal rate As Decimal) As String
        Dim db As New rmdb
        ' The number taken from getSeed becomes the KOT number. The detail line is saved under it
        ' first, and the header then ties that number to the table. The amount is plain qty x
        ' rate, for example 2 x 80 = 160, with no discount or tax.
        Dim seed As Long = db.getSeed("TMP_ORD")
        db.Savekotdtls(New product With {.seed = seed, .Productcode = CodeOf(product), .Qty = qty, .Rate = rate, .amount = qty * rate})
        db.savenewkot(seed, 1, tbl)
        Return CStr(seed)
    End Function

    Private Shared Function TableName(ByVal tbl As String) As String
        ' tbl goes into the filter unquoted, so it must be a numeric id such as NewTable returns.
        Return Query("select tblid, tblname from tblloctblmst").Select("tblid=" & tbl)(0)("tblname").ToString()
    End Function

    Private Shared Function KotRows(ByVal where As String) As DataRow()
        ' where is a DataTable.Select filter over the kotno and tblid columns, for example
        ' "tblid=" & tbl or "kotno='" & k & "'".
        Return Query("select kotno, tblid from tblkotmst").Select(where)
    End Function

    Private Shared Function OpenBoard() As Frmtablebooking
        ' The board is reached the way a user reaches it, through the main window's menu, and then
        ' taken from the open children.
        Open(Main)
        Main.KitchenOrderTicketToolStripMenuItem.PerformClick()
        Return Child(Of Frmtablebooking)()
    End Function

    Private Shared Function RowOf(ByVal board As Frmtablebooking, ByVal tbl As String) As DataGridViewRow
        ' Single throws unless the table id appears in exactly one row of column 0, so each fresh
        ' table must be on the reloaded board once.
        Return board.dg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = tbl)
    End Function

    ''' <summary>Clicks a link column (4 New Kot, 5 Kot List, 6 View / Bill Items) of the table's row.</summary>
    Private Shared Sub ClickLink(ByVal board As Frmtablebooking, ByVal tbl As String, ByVal col As Integer)
        TestSupport.ClickLink(board.dg, RowOf(board, tbl).Index, col)
    End Sub

    ''' <summary>Runs open, which shows a modal T, and works inside that form before it is answered.</summary>
    Private Shared Sub Within(Of T As Form)(ByVal open As Action, ByVal work As Action(Of T))
        ' ran records that the handler actually ran, so a modal that never appears fails with its
        ' type name instead of passing silently.
        Dim ran As Boolean
        ' The handler is registered before open runs because a modal form keeps open() from
        ' returning until it closes; the work has to happen while it is shown.
        WhenShown(Of T)(Sub(f)
                            ran = True
                            work(f)
                        End Sub)
        open()
        Assert.True(ran, GetType(T).Name & " did not open")
    End Sub

    ''' <summary>
    ''' spool.txt sits beside the program, where the printer scripts append each slip.
    ''' </summary>
    Private Shared ReadOnly Spool As String = Path.Combine(Application.StartupPath, "spool.txt")

    Private Shared Function SpoolLength() As Integer
        ' A missing file counts as length 0, so the offset is still a valid start for later reads.
        Return If(File.Exists(Spool), File.ReadAllText(Spool).Length, 0)
    End Function

    ''' <summary>Waits for the printer stand-in to append a match of pattern to spool.txt after from.</summary>
    Private Shared Sub AssertSpooled(ByVal from As Integer, ByVal pattern As String)
        ' Polls up to 50 times at 100 ms, about 5 seconds, since printing can finish after the
        ' click returns. Substring(from) looks only at text appended after the offset, so an older
        ' slip with the same number cannot satisfy the pattern.
        For i As Integer = 1 To 50
            If Regex.IsMatch(File.ReadAllText(Spool).Substring(from), pattern) Then Return
            Threading.Thread.Sleep(100)
        Next
        Assert.True(False, "not spooled: " & pattern)
    End Sub

    ''' <summary>Sets KOT quick print through Common Settings (init.ini).</summary>
    Private Shared Sub KotQuickPrint(ByVal checked As Boolean)
        ' Quick print is kept by the settings form rather than by the test, so it outlives the
        ' form and must be switched back off, as the Finally below does.
        Main.CommonSettingsToolStripMenuItem.PerformClick()
        Dim f As comsettings = RESTAURANT_MANAGER.My.MyProject.Forms.comsettings
        ' Set the box, save with Button1, then close, in that order, so the saved value is the one
        ' set here.
        f.chkkot.Checked = checked
        f.Button1.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub NewKotAddsDeletesTotalsSavesPrintsAndOccupiesTheTable()
        RunUi(Sub()
                  Answer = DialogResult.Yes
                  Dim tbl As String = NewTable(), p1 As String = NewProduct(100), p2 As String = NewProduct(50)
                  Dim board As Frmtablebooking = OpenBoard()
                  ' A table with no KOT shows VACANT in column 2.
                  Assert.Equal("VACANT", RowOf(board, tbl).Cells(2).Value)
                  KotQuickPrint(True)
                  ' The offset is taken after quick print is on and before the KOT opens, so only
                  ' this KOT's slip can match later.
                  Dim printed As Integer = SpoolLength()
                  ' Finally turns quick print off even when an assertion inside the KOT fails, so
                  ' later tests do not print unexpectedly.
                  Try
                      Within(Of kot)(Sub() ClickLink(board, tbl, 4),
                                     Sub(k)
                                         Assert.Equal(TableName(tbl), k.ddtable.Text)
                                         ' 2 x 100 less 10 % = 180, plus 5 % tax = 189, added with F2
                                         k.cmbproductcode.Text = p1
                                         k.txtqty.Text = "2"
                                         k.txtdiscount.Text = "10"
                                         Raise(k, "OnKeyDown", New KeyEventArgs(Keys.F2))
                                         ' 1 x 50 plus tax = 52.5, added with the button
                                         k.cmbproductcode.Text = p2
                                         k.txtqty.Text = "1"
                                         k.txtdiscount.Text = ""
                                         k.Button1.PerformClick()
                                         Assert.Equal(2, k.dg.RowCount)
                                         ' The two lines give 189 + 52.5 = 241.5 in the grand
                                         ' total.
                                         Assert.Equal(241.5D, CDec(k.lblgrandtotal.Text))
                                         ' the Delete key on the grid removes the selected line
                                         k.dg.CurrentCell = k.dg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CLng(r.Cells(2).Value) = CodeOf(p2)).Cells(3)
                                         Raise(k.dg, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                                         Assert.Equal(1, k.dg.RowCount)
                                         Assert.Equal(189D, CDec(k.lblgrandtotal.Text))
                                         ' F10 saves the KOT; the modal then closes and Within
                                         ' returns to the board.
                                         Raise(k, "OnKeyDown", New KeyEventArgs(Keys.F10))
                                     End Sub)
                  Finally
                      KotQuickPrint(False)
                  End Try
                  ' Single proves the save wrote exactly one KOT header for the table, and its
                  ' number drives the message and slip checks.
                  Dim kotno As String = KotRows("tblid=" & tbl).Single()("kotno").ToString()
                  Assert.Contains("KOT Saved Sucessfully: Kot No " & kotno, Messages)
                  Dim lines As DataRow() = Query("select kotno, productcode, amount from tblkotdtls").Select("kotno='" & kotno & "'")
                  ' Only p1's line is left in tblkotdtls, since p2's was deleted before saving.
                  Assert.Equal(CodeOf(p1), CLng(lines.Single()("productcode")))
                  ' The slip must show this KOT number followed by a space and, later on, the
                  ' table's name.
                  AssertSpooled(printed, "Kot NO:\s*" & kotno & " .*Table:\s*" & TableName(tbl))
                  ' the board, reloaded and usable after the KOT closes
                  Assert.True(Main.Enabled)
                  Assert.Equal("<< O C C U P I E D >>", RowOf(board, tbl).Cells(2).Value)
                  ' Column 3 carries the table's running amount, here the single KOT of 189.
                  Assert.Equal(189D, CDec(RowOf(board, tbl).Cells(3).Value))
              End Sub)
    End Sub

    <Fact>
    Public Sub NewKotRefusesLettersEmptyQuantityBadDiscountAndAnEmptySave()
        RunUi(Sub()
                  Dim tbl As String = NewTable(), p As String = NewProduct(100)
                  Dim board As Frmtablebooking = OpenBoard()
                  Within(Of kot)(Sub() ClickLink(board, tbl, 4),
                                 Sub(k)
                                     Dim key As New KeyPressEventArgs("a"c)
                                     ' A letter typed in quantity is marked Handled, so it never
                                     ' reaches the box.
                                     Raise(k.txtqty, "OnKeyPress", key)
                                     Assert.True(key.Handled)
                                     ' A discount above 100 is reset to "0" as soon as it is set.
                                     k.txtdiscount.Text = "150"
                                     Assert.Equal("0", k.txtdiscount.Text)
                                     k.cmbproductcode.Text = p
                                     k.txtqty.Text = ""
                                     ' With an empty quantity the add is refused: the error
                                     ' provider names the quantity box and no line enters the
                                     ' grid.
                                     k.Button1.PerformClick()
                                     Assert.Equal("Enter Qty", k.err1.GetError(k.txtqty))
                                     Assert.Equal(0, k.dg.RowCount)
                                     ' TypeInto enters a name that matches no product, so this
                                     ' time the add is refused on the product box.
                                     TypeInto(k.cmbproductcode, "no such dish")
                                     k.txtqty.Text = "1"
                                     k.Button1.PerformClick()
                                     Assert.Equal("Select a Valid Product", k.err1.GetError(k.cmbproductcode))
                                     Assert.Equal(0, k.dg.RowCount)
                                     ' F10 with no lines saves nothing, and the form stays open.
                                     Raise(k, "OnKeyDown", New KeyEventArgs(Keys.F10))
                                     Assert.False(k.IsDisposed)
                                 End Sub)
                  ' Nothing reached tblkotmst, and the table is still VACANT.
                  Assert.Empty(KotRows("tblid=" & tbl))
                  Assert.Equal("VACANT", RowOf(board, tbl).Cells(2).Value)
              End Sub)
    End Sub

    <Fact>
    Public Sub KotListPrintsAndDeletesATablesKot()
        RunUi(Sub()
                  Answer = DialogResult.Yes
                  Dim tbl As String = NewTable(), p As String = NewProduct(80)
                  ' Two KOTs for the same table, 1 x 80 and 2 x 80.
                  Dim k1 As String = MakeKot(tbl, p, 1, 80), k2 As String = MakeKot(tbl, p, 2, 80)
                  Dim board As Frmtablebooking = OpenBoard()
                  Within(Of filterkot)(Sub() ClickLink(board, tbl, 5),
                                       Sub(f)
                                           Assert.Equal(2, f.dg.Rows.Count)
                                           ' k1 is selected by its number in column 1, whatever
                                           ' order the list shows.
                                           f.dg.CurrentCell = f.dg.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = k1).Cells(1)
                                           Dim printed As Integer = SpoolLength()
                                           ' Button1 prints the selected KOT; its slip must appear
                                           ' in the spool after the offset.
                                           f.Button1.PerformClick()
                                           AssertSpooled(printed, "Kot NO:\s*" & k1 & " .*Table:\s*" & TableName(tbl))
                                           ' Deleting removes k1 and leaves only k2 in the
                                           ' reloaded list.
                                           f.btndelete.PerformClick()
                                           Assert.Equal(k2, CStr(f.dg.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value))
                                       End Sub)
                  Assert.Equal(k2, KotRows("tblid=" & tbl).Single()("kotno").ToString())
                  ' k1's detail lines went with its header.
                  Assert.Empty(Query("select kotno from tblkotdtls").Select("kotno='" & k1 & "'"))
                  ' The board's amount now comes from k2 only: 2 x 80 = 160.
                  Assert.Equal(160D, CDec(RowOf(board, tbl).Cells(3).Value))
                  ' Once the last ticket is deleted, F4 has no ticket left to act on.
                  Within(Of filterkot)(Sub() ClickLink(board, tbl, 5),
                                       Sub(f)
                                           ' This deletes k2, the table's last ticket.
                                           f.btndelete.PerformClick()
                                           Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F4))
                                       End Sub)
                  ' Messages holds no text asking to delete the order, so F4 did not prompt on the
                  ' emptied list.
                  Assert.DoesNotContain(Messages, Function(m) m.Contains("delete the Order"))
              End Sub)
    End Sub

    <Fact>
    Public Sub SwapTableMovesTheOpenKotsToAnotherTable()
        RunUi(Sub()
                  Dim a As String = NewTable(), b As String = NewTable(), p As String = NewProduct(60)
                  Dim k As String = MakeKot(a, p, 1, 60)
                  Dim board As Frmtablebooking = OpenBoard()
                  Within(Of swaptable_new)(Sub() board.Button1.PerformClick(),
                                           Sub(s)
                                               ' Both lists are set by the tables' names, found
                                               ' with FindStringExact.
                                               s.ddfrom.SelectedIndex = s.ddfrom.FindStringExact(TableName(a))
                                               s.ddto.SelectedIndex = s.ddto.FindStringExact(TableName(b))
                                               s.Button1.PerformClick()
                                           End Sub)
                  Assert.Contains("Swap Table Process Completed Successfully!", Messages)
                  ' The KOT row now carries b's id under its unchanged number.
                  Assert.Equal(b, KotRows("kotno='" & k & "'").Single()("tblid").ToString())
                  ' Once its KOTs move, a shows VACANT and b OCCUPIED.
                  Assert.Equal("VACANT", RowOf(board, a).Cells(2).Value)
                  Assert.Equal("<< O C C U P I E D >>", RowOf(board, b).Cells(2).Value)
              End Sub)
    End Sub

    <Fact>
    Public Sub TableItemsShowTheKotLinesAndBillThemThroughAnOrder()
        RunUi(Sub()
                  Dim tbl As String = NewTable(), p1 As String = NewProduct(40), p2 As String = NewProduct(30)
                  ' Three KOTs: 2 x 40 = 80, 1 x 40 = 40 and 1 x 30 = 30, 150 in all.
                  MakeKot(tbl, p1, 2, 40)
                  MakeKot(tbl, p1, 1, 40)
                  MakeKot(tbl, p2, 1, 30)
                  Dim board As Frmtablebooking = OpenBoard()
                  Within(Of tablewiseitems)(Sub() ClickLink(board, tbl, 6),
                                            Sub(t)
                                                ' The items view shows two rows for three KOT lines,
                                                ' the two p1 lines sharing one row, and the total is
                                                ' still 150.
                                                Assert.Equal(2, t.dg.Rows.Count)
                                                Assert.Equal(150D, CDec(t.lbltotal.Text.Replace("Total : ", "")))
                                                Within(Of frmorder)(Sub() t.Button1.PerformClick(),
                                                                    Sub(o)
                                                                        ' the new order takes the table's KOT lines
                                                                        Assert.Equal(CLng(tbl), o.tblid)
                                                                        ' The new order takes all three KOT lines
                                                                        ' separately, with the same 150 total.
                                                                        Assert.Equal(3, o.dg.RowCount)
                                                                        Assert.Equal(150D, CDec(o.lblgrandtotal.Text))
                                                                    End Sub)
                                            End Sub)
              End Sub)
    End Sub

    <Fact>
    Public Sub ReprintLastBillPrintsTheSlipBesideTheProgram()
        RunUi(Sub()
                  ' A unique marker is written as the whole of inv.txt beside the program.
                  Dim slip As String = Unique("BILL")
                  File.WriteAllText(Path.Combine(Application.StartupPath, "inv.txt"), slip & Environment.NewLine)
                  Dim printed As Integer = SpoolLength()
                  ' Button3 on the board reprints inv.txt, so the marker must reach the spool.
                  OpenBoard().Button3.PerformClick()
                  AssertSpooled(printed, slip)
              End Sub)
    End Sub
End Class
