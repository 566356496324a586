' Builds an order's product lines in a temporary table keyed by SEED, shows them in dg, and totals
' them into a subtotal and a rounded grand total. In add mode SEED is a fresh number from
' rmdb.getSeed and lines go through the tmp_tblorderdtls path. editorder turns addmode off, sets
' SEED to an existing order number, and from then on lines are read and written through the
' edit-mode views, tables and rmdb methods. Every line change runs filldg, which refreshes the
' grid, then fillsubtotal, then calculategrandtotal, so totals follow the stored lines rather than
' the on-screen inputs. SaveOrder checks the header and hands SEED with the header fields to rmdb
' for the final save. The helpers at the end run parameterized SQL on a new connection per call.
Imports System.Data.SqlClient

Public Class frmorder_gmc
    ''' <summary>
    ''' Order number that every temp-line query, line save, line delete and order save filters on.
    ''' frmorder_Load sets it and editorder replaces it.
    ''' </summary>
    Dim SEED As String
    ''' <summary>
    ''' Product code of the grid row last entered, kept for the Delete key handler in dg_KeyDown.
    ''' </summary>
    Dim SeldelID As String
    ''' <summary>
    ''' True for a new order, False after editorder or Button4. It picks which view, temp table and
    ''' rmdb method each step uses, and Timer1 uses it to choose which buttons are enabled.
    ''' </summary>
    Dim addmode As Boolean
    ''' <summary>
    ''' The caller must set tblid and kotmerge before the form loads, because frmorder_Load reads
    ''' them only once.
    ''' </summary>
    Public tblid As Long
    Public kotmerge As Boolean = False

    Private Sub frmorder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' After the customer finder closes, its selected ID goes into txtcustomerid, whose
        ' TextChanged handler loads the address and history.
        If e.KeyCode = Keys.F5 Then
            fndcustomer.ShowDialog()
            txtcustomerid.Text = fndcustomer.SelcustomerID
            Me.WindowState = FormWindowState.Maximized

        End If

    End Sub

    Private Sub frmorder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        addmode = True
        Dim db As New rmdb
        ' SEED must exist before fillkotdtls or any line save runs, since every temp row is keyed
        ' on it.
        SEED = db.getSeed("TMP_ORD")
        pb.Width = Me.Width
        ' dg_CellEnter reads column index 1 as the product code, so the designer column order must
        ' keep that column there.
        dg.AutoGenerateColumns = False
        Dim a As New numbersonlytextbox(txtqty, , , AddressOf txtqty_KeyDown)
        Dim b As New numbersonlytextbox(txtdiscount, , , AddressOf txtdiscount_KeyDown)
        Dim c As New numbersonlytextbox(txtdeliverycharges, , , AddressOf txtdeliverycharges_KeyDown)
        Dim d As New numbersonlytextbox(txtextra, , , AddressOf txtextra_KeyDown)
        Fillproduct()
        fillsupplier()
        lblcurr.Text = mainfrm.localcurrency

        ' When merging, the table's KOT lines become this order's first lines before the user adds
        ' any.
        If kotmerge = True Then
            fillkotdtls(tblid)
        End If
    End Sub
    Public Sub fillkotdtls(ByVal tbl As String)
        ' Each line of every KOT recorded for the table becomes its own temp row under SEED. For
        ' example, two KOTs of three lines each add six rows, even when both KOTs hold the same
        ' product.
        querynonquery("insert into tmp_tblorderdtls(orderno,productcode,qty,rate,discount,amount,taxcode,flag,taxrate,taxamount)  Select @orderno,productcode,qty,rate,discount,amount,taxcode,flag,taxrate,taxamount from tblkotdtls where kotno in (select kotno from tblkotmst where tblid=@tblid)", New SqlParameter("@orderno", SEED), New SqlParameter("@tblid", tbl))

        Me.filldg()

    End Sub
    Private Sub frmorder_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        pb.Width = Me.Width
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Both mode checks run on every tick, so button states follow addmode without each mode
        ' change setting them. Button3 is for new orders, while Button4 and btndelete act on an
        ' edited order.
        If addmode = False Then Button3.Enabled = False : Button4.Enabled = True : btndelete.Enabled = True
        If addmode = True Then Button3.Enabled = True : Button4.Enabled = False : btndelete.Enabled = False

        ' Flips visibility on each tick, making the label blink at the timer's interval.
        If lblcustomersales.Visible = True Then lblcustomersales.Visible = False Else lblcustomersales.Visible = True

    End Sub
    Private Sub cmbproductcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.GotFocus
        ' Rebinds on every focus so newly added products appear. Unlike cmbsupplier_GotFocus, no
        ' earlier selection is put back.
        Fillproduct()

    End Sub
    Private Sub cmbproductcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.LostFocus
        FillRate()

    End Sub

    Private Sub cmbproductcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductcode.SelectedIndexChanged
        FillRate()

    End Sub

    Private Sub Fillproduct()
        Dim db As New rmdb
        cmbproductcode.ValueMember = "Productcode".ToString
        cmbproductcode.DisplayMember = "productname".ToString
        ' Only products with Flag '0' are listed. SelectedValue then holds productcode, which
        ' FillRate, savedetails and validateproductline rely on.
        cmbproductcode.DataSource = SqlHelper.ExecuteDataset(db.getConnection, CommandType.Text, "Select productcode,productname from tblproductmst where Flag='0'").Tables(0)
    End Sub

    Private Sub FillRate()
        ' Any exception, for example from a Nothing SelectedValue when no product is chosen, is
        ' swallowed and leaves the rate labels as they were.
        Try


            Dim qty As Decimal
            If txtqty.Text = "" Then qty = 0 Else qty = CDec(txtqty.Text)
            Dim pr As New product
            pr.Productcode = cmbproductcode.SelectedValue.ToString
            Dim db As New rmdb
            ' Rate and tax rate come from rmdb per product code and land in labels that fillamount
            ' and savedetails read back.
            lblrate.Text = db.GetProductRate(pr)
            lbltaxrate.Text = db.GetTaxrateRate(pr)
        Catch
        End Try
    End Sub

    Private Sub filltaxamount()
        Dim taxrt As Decimal
        ' Adds tax on top of lblamount. For example, an amount of 200 with a tax rate of 5 gives a
        ' tax of 10 and a new amount of 210. It must run once per fillamount, since a second call
        ' would tax the already-taxed amount again.
        If lbltaxrate.Text = "" Then taxrt = 0 Else taxrt = CDec(lbltaxrate.Text)

        Dim amt As Decimal
        If lblamount.Text = "" Then amt = 0 Else amt = CDec(lblamount.Text)
        lbltaxamount.Text = amt * (taxrt / 100)
        lblamount.Text = CDec(lblamount.Text) + CDec(lbltaxamount.Text)
    End Sub
    ''' <summary>
    ''' Empty inputs count as 0. The rate label, quantity, discount and the tax amount left from the
    ''' previous calculation go to rmdb.GetAmount, and filltaxamount then sets a fresh tax amount
    ''' from that result and adds it in.
    ''' </summary>
    Private Sub fillamount()
        Dim qty, discount As Decimal
        If txtqty.Text = "" Then qty = 0 Else qty = CDec(txtqty.Text)
        If txtdiscount.Text = "" Then discount = 0 Else discount = CDec(txtdiscount.Text)
        Dim taxamt As Decimal
        If lbltaxamount.Text = "" Then taxamt = 0 Else taxamt = CDec(lbltaxamount.Text)
        Dim db As New rmdb
        lblamount.Text = db.GetAmount(lblrate.Text, qty, discount, taxamt)

        filltaxamount()

    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
    End Sub
    Private Sub txtqty_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyUp
        ' Rate is refreshed before the amount so the amount uses the current product's rate on
        ' every key release.
        FillRate()
        fillamount()


    End Sub
    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

    End Sub
    Private Sub txtdiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscount.KeyDown

    End Sub
    Private Sub txtdiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscount.TextChanged
        ' A blank discount becomes 0, and so does anything outside 1 to 100. For example, 150 and
        ' 0.5 both become 0, while 20 is kept. The amount is then recalculated with the result.
        If txtdiscount.Text = "" Then txtdiscount.Text = 0
        If CDbl(txtdiscount.Text) > 100 Or CDbl(txtdiscount.Text) < 1 Then txtdiscount.Text = 0
        fillamount()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.savedetails()


    End Sub

    Private Sub savedetails()

        ' FillRate and fillamount run again just before the labels are copied, so the saved rate,
        ' amount and tax match the current product and quantity. Because And evaluates both sides,
        ' validateproductline runs here and again in the second If.
        If validateproductline() = True And addmode = True Then
            FillRate()
            fillamount()
            Dim pr As New product
            pr.seed = SEED
            Debug.Print(pr.ProductRate)
            Dim discount As Decimal
            If txtdiscount.Text <> "" Then discount = CDec(txtdiscount.Text) Else discount = 0
            ' SelectedValue is the product code because of the ValueMember set in Fillproduct.
            pr.Productcode = cmbproductcode.SelectedValue
            pr.Qty = txtqty.Text
            Debug.Print(lblrate.Text)
            pr.Rate = lblrate.Text
            Debug.Print(pr.ProductRate)
            pr.disc = discount
            pr.amount = CDec(lblamount.Text)
            pr.Taxrate = lbltaxrate.Text
            pr.Taxamount = lbltaxamount.Text
            Dim db As New rmdb
            db.SavetmpOrderdtls(pr)
            Debug.Print(pr.ProductRate)
            ' Refreshes grid and totals from the stored rows, then returns focus to the product
            ' box for the next line.
            filldg()
            cmbproductcode.Focus()
        End If

        ' Same line fields as add mode, but stored through the edit-mode rmdb method under the
        ' edited order's number.
        If validateproductline() = True And addmode = False Then
            FillRate()
            fillamount()
            Dim pr As New product
            Dim db As New rmdb
            pr.seed = SEED
            Debug.Print(pr.ProductRate)
            Dim discount As Decimal
            If txtdiscount.Text <> "" Then discount = CDec(txtdiscount.Text) Else discount = 0
            pr.Productcode = cmbproductcode.SelectedValue
            pr.Qty = txtqty.Text
            Debug.Print(lblrate.Text)
            pr.Rate = lblrate.Text
            Debug.Print(pr.ProductRate)
            pr.disc = discount
            pr.amount = CDec(lblamount.Text)
            pr.Taxrate = lbltaxrate.Text
            pr.Taxamount = lbltaxamount.Text
            Dim db2 As New rmdb
            db2.savetmpOrderdtls_editmode(pr)

            Debug.Print(pr.ProductRate)
            filldg()
            cmbproductcode.Focus()


        End If

    End Sub
    Private Sub filldg()
        ' The view matches the mode so the grid shows the same rows fillsubtotal sums.
        If addmode = True Then
            dg.DataSource = querytable("Select * from vw_tmporderdtls where orderno=@orderno order by productname", New SqlParameter("@orderno", SEED))
            fillsubtotal()
        End If

        If addmode = False Then
            dg.DataSource = querytable("Select * from vw_tmporderdtls_EDITMODE where orderno=@orderno order by productname", New SqlParameter("@orderno", SEED))
            fillsubtotal()
        End If
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        ' Remembers the entered row's product code so a later Delete key press knows which line to
        ' remove.
        Dim cr As Integer = dg.CurrentRow.Index
        SeldelID = dg.Item(1, cr).Value
    End Sub

    Private Sub dg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg.KeyDown
        ' Asks for confirmation, then deletes the line with product code SeldelID under SEED
        ' through the mode's rmdb method and refreshes grid and totals.
        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And addmode = True Then
            Dim a = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" & SeldelID & "'", MsgBoxStyle.YesNo)
            If a = MsgBoxResult.Yes Then
                Dim pr As New product
                Dim db As New rmdb
                pr.Productcode = SeldelID
                pr.seed = SEED
                db.DeleteProductLine(pr)
                filldg()
            End If
        End If

        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And addmode = False Then
            Dim a = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" & SeldelID & "'", MsgBoxStyle.YesNo)
            If a = MsgBoxResult.Yes Then
                Dim pr As New product
                Dim db As New rmdb
                pr.Productcode = SeldelID
                pr.seed = SEED
                db.DeleteProductLine_editmode(pr)
                filldg()
            End If
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Row count shown is refreshed on each tick rather than on each grid change.
        lblcnt.Text = dg.RowCount
    End Sub

    Private Sub txtcustomerid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustomerid.DoubleClick
        ' Same finder flow as F5 and F4; the window is maximized again after the dialog closes.
        fndcustomer.ShowDialog()
        txtcustomerid.Text = fndcustomer.SelcustomerID
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub txtcustomerid_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustomerid.GotFocus

    End Sub
    Private Sub txtcustomerid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcustomerid.KeyDown
        If e.KeyCode = Keys.F4 Then
            fndcustomer.ShowDialog()
            txtcustomerid.Text = fndcustomer.SelcustomerID
            Me.WindowState = FormWindowState.Maximized

        End If


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomerid.TextChanged
        ' This fires on every keystroke and on each programmatic set from the finders or
        ' editorder, so address and history reload each time.
        If txtcustomerid.Text <> "" Then
            ' Only a whole-number ID is looked up. An ID with no customer row leaves the labels as
            ' they are in filladdress.
            If Integer.TryParse(txtcustomerid.Text, Nothing) Then filladdress(CInt(txtcustomerid.Text))
            ' History loads for any non-empty text, numeric or not.
            fillhistory(txtcustomerid.Text)


        End If

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fndcustomer.ShowDialog()
        txtcustomerid.Text = fndcustomer.SelcustomerID
    End Sub
    Private Sub filladdress(ByVal CustomerID1 As String)

        Dim t5 As New DataTable
        t5 = querytable("Select * from tblcustomermst where customerid =@customerid", New SqlParameter("@customerid", CustomerID1))
        ' Only the first matching customer row is read.
        If t5.Rows.Count = 0 Then Exit Sub
        lblcustomername.Text = t5.Rows(0).Item("Customername")
        lbladd1.Text = t5.Rows(0).Item("DAddressline1")
        lbladd2.Text = t5.Rows(0).Item("DAddressline2")
        lblremark.Text = t5.Rows(0).Item("remark")


    End Sub

    Private Sub lbladd3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles rbcard2.Paint

    End Sub

    Private Sub fillsupplier()
        Dim db As New rmdb
        ' Only suppliers with Flag '0' are listed. ValueMember makes SelectedValue the Supplierid
        ' that SaveOrder stores.
        cmbsupplier.DataSource = db.fillgrid("Select * from tblsuppliermst where Flag='0'")
        cmbsupplier.DisplayMember = "suppliername"
        cmbsupplier.ValueMember = "Supplierid"
    End Sub

    Private Sub cmbsupplier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsupplier.GotFocus
        ' Remembers the current choice, rebinds so new suppliers appear, then reselects the
        ' remembered value.
        Dim sel As Object = cmbsupplier.SelectedValue
        fillsupplier()
        If sel IsNot Nothing Then cmbsupplier.SelectedValue = sel

    End Sub
    Private Sub cmbsupplier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsupplier.SelectedIndexChanged



    End Sub

    Private Function validateproductline() As Boolean
        Dim functionreturn As Boolean = True
        err1.Clear()
        ' A product counts as chosen only when the box has text and a bound value, so typed text
        ' that matches no list item fails.
        If cmbproductcode.Text = "" Or cmbproductcode.SelectedValue Is Nothing Then
            err1.SetError(cmbproductcode, "Select a Valid Product")
            functionreturn = False
        End If

        ' A blank quantity fails, and so does one under 1. For example, 0.5 is rejected while 1
        ' and 2.5 pass.
        If txtqty.Text = "" Then
            err1.SetError(txtqty, "Enter Qty")
            functionreturn = False
        ElseIf CDbl(txtqty.Text) < 1 Then
            err1.SetError(txtqty, "Enter Qty")
            functionreturn = False

        End If


        Return functionreturn

    End Function
    Private Function validateHdr() As Boolean
        Dim functionreturn As Boolean = True
        ' err1 is cleared first so only the current problems show. All three checks run, so every
        ' error appears at once, with the customer and no-lines errors both marked on
        ' cmbproductcode.
        err1.Clear()
        If txtcustomerid.Text = "" Then
            err1.SetError(cmbproductcode, "Enter customername")
            functionreturn = False
        End If

        If cmbsupplier.Text = "" Then
            err1.SetError(cmbsupplier, "Select Supplier Name")
            functionreturn = False
        End If

        If dg.RowCount < 1 Then
            err1.SetError(cmbproductcode, "Add at least one product !")
            functionreturn = False
        End If
        Return functionreturn

    End Function

    Public Function SaveOrder() As String
        Dim functionreturnvalue As String
        ' Returns Nothing when validation fails, and also in edit mode, where only add mode's
        ' rmdb.saveorder result is returned.
        If validateHdr() = True And dg.RowCount >= 1 Then

            Dim db As New rmdb
            Dim rm As New rm
            Dim ordertype As Long
            ' Order type is 2 when cs is checked and otherwise 1. editorder maps 1 back to hd and
            ' 2 to cs.
            If cs.Checked = True Then ordertype = 2 Else ordertype = 1
            Dim pr As New product
            pr.seed = SEED
            rm.customerid = txtcustomerid.Text
            rm.userid = mainfrm.userid
            rm.supplierid = cmbsupplier.SelectedValue
            rm.Ordertype = ordertype
            rm.companycode = mainfrm.companycode
            rm.loccode = mainfrm.loccode
            rm.GrandTotal = CDec(lblgrandtotal.Text)
            ' State is "1" only for order type 2 and "0" for type 1.
            If ordertype = "2" Then rm.state = "1" Else rm.state = "0"
            ' Pay mode codes are 1 for cash, 2 for card and 3 for credit, matching editorder. If
            ' no button is checked, paymode keeps whatever default rm gives it.
            If rbcash.Checked = True Then rm.paymode = 1
            If rbcredit.Checked = True Then rm.paymode = 3
            If rbcard.Checked = True Then rm.paymode = 2

            Dim delchargs As Decimal
            Dim excharges As Decimal

            If txtdeliverycharges.Text = "" Then delchargs = 0 Else delchargs = CDec(txtdeliverycharges.Text)
            If txtextra.Text = "" Then excharges = 0 Else excharges = CDec(txtextra.Text)
            rm.excharges = excharges
            rm.delcharges = delchargs
            rm.tableid = tblid
            Try
                ' Add mode returns rmdb.saveorder's result and keeps the form open. Edit mode sets
                ' the status text, then closes and disposes the form.
                If addmode = True Then
                    functionreturnvalue = db.saveorder(pr, rm)
                Else
                    db.saveorder_editmode1(pr, rm)
                    GnMsgok.status = "Order Saved Sucessfully"
                    Me.Close()
                    Me.Dispose()


                End If
            Catch ex As Exception
                ' Any save exception is shown in GnMsgok and the form stays open with its lines
                ' intact.
                GnMsgok.status = "Save Operation Failed : Reason " & ex.Message
                GnMsgok.ShowDialog()

            End Try

        End If
        Return functionreturnvalue

    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SaveOrder()

    End Sub

    Private Sub hd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hd.CheckedChanged
        ' With hd checked, card is disabled and cash is forced; unchecking hd re-enables both.
        If hd.Checked = True Then
            rbcard.Enabled = False
            rbcash.Enabled = True
            rbcash.Checked = True
        Else
            rbcash.Enabled = True
            rbcard.Enabled = True
        End If


    End Sub
    Private Sub fillhistory(ByVal Customerid As String)
        ' Billed history, fresh history and favourites all reload for the given customer ID.
        tc.DataSource = querytable("Select * from vw_billedhist where customerid=@customerid", New SqlParameter("@customerid", Customerid))
        dgfresh.DataSource = querytable("Select * from vw_freshhist where customerid=@customerid", New SqlParameter("@customerid", Customerid))
        ' Lists ten product names ranked by the largest single qty value recorded for each, not by
        ' a total.
        dgfav.DataSource = querytable("select top 10  productname,max(qty) as [Qty PurchasedTillDate] from vw_productwisesales  where customerid=@customerid group by productname order by max(qty) desc   ", New SqlParameter("@customerid", Customerid))
        Dim nm As New rm
        nm.customerid = txtcustomerid.Text
        If txtcustomerid.Text <> "" Then

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        fndorders.ShowDialog()
        If fndorders.SelKey <> "" Then
            ' The mode and order number are saved so a failed load can put them back. Grid rows
            ' and fields that editorder already changed stay as they are.
            Dim oldaddmode As Boolean = addmode
            Dim oldseed As String = SEED
            Try
                editorder(fndorders.SelKey)


            Catch ex As Exception
                addmode = oldaddmode
                SEED = oldseed
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub editorder(ByVal Orderno As String)
        ' Mode and SEED are set before INITEDITORDER and filldg so the edit-mode views are queried
        ' for the chosen order.
        addmode = False
        SEED = Orderno
        Dim db As New rmdb
        Dim pr As New product
        ' CLng throws on a non-numeric key. Button6_Click then restores the mode and order number
        ' and shows the error.
        pr.seed = CLng(Orderno)
        db.INITEDITORDER(pr)
        filldg()


        Dim rmd As New rmdb
        Dim t5 As New DataTable
        t5 = querytable("select * from tblordermst where Orderno=@orderno", New SqlParameter("@orderno", Orderno))

        If t5.Rows.Count >= 1 Then


            ' Setting the customer ID fires its TextChanged handler, which loads that customer's
            ' address and history.
            txtcustomerid.Text = t5.Rows(0).Item("customerid")

            cmbsupplier.Text = queryscalar("Select suppliername from tblsuppliermst where supplierid=@supplierid", New SqlParameter("@supplierid", t5.Rows(0).Item("supplierid").ToString()))
            ' Order type is applied before pay mode, so checking hd, which forces cash, is then
            ' overridden by the stored pay mode.
            Dim a As String = t5.Rows(0).Item("ordertype")
            If a = "1" Then
                hd.Checked = True
            ElseIf a = "2" Then
                cs.Checked = True
            End If

            Dim b As String = t5.Rows(0).Item("paymode")
            If b = "1" Then
                rbcash.Checked = True
            ElseIf b = "2" Then
                rbcard.Checked = True
            ElseIf b = "3" Then
                rbcredit.Checked = True
            End If


            ' Setting the charges fires their TextChanged handlers, which recalculate the grand
            ' total.
            txtdeliverycharges.Text = t5.Rows(0).Item("delcharges")
            txtextra.Text = t5.Rows(0).Item("excharges")

        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Forces the edit path in SaveOrder regardless of the current mode.
        addmode = False
        SaveOrder()

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub txtdeliverycharges_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeliverycharges.KeyDown

    End Sub

    Private Sub txtdeliverycharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdeliverycharges.TextChanged
        ' Grand total follows each edit of the charge box, with a blank box counting as 0.
        calculategrandtotal()
    End Sub

    Private Sub txtextra_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtextra.KeyDown

    End Sub
    Private Sub txtextra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtextra.TextChanged
        calculategrandtotal()

    End Sub

    Private Sub fillsubtotal()
        If addmode = True Then
            ' coalesce makes an order with no lines sum to 0 instead of returning NULL.
            lblsubtotal.Text = queryscalar("Select coalesce(sum(amount),0) from tmp_tblorderdtls where orderno=@orderno", New SqlParameter("@orderno", SEED))
        End If

        If addmode = False Then
            ' Edit-mode lines are found through the refdocno stored on order SEED in tblordermst,
            ' not through SEED itself.
            lblsubtotal.Text = queryscalar("Select coalesce(sum(amount),0) from tmp_edittblorderdtls where orderno= (Select refdocno from tblordermst where orderno=@orderno)", New SqlParameter("@orderno", SEED))
        End If

        calculategrandtotal()
    End Sub
    Private Sub calculategrandtotal()
        Dim del As Decimal
        If txtdeliverycharges.Text = "" Then del = 0 Else del = CDec(txtdeliverycharges.Text)
        Dim extr As Decimal
        If txtextra.Text = "" Then extr = 0 Else extr = CDec(txtextra.Text)
        Dim subt As Decimal
        If lblsubtotal.Text = "" Then subt = 0 Else subt = CDec(lblsubtotal.Text)

        ' Math.Round on Decimal rounds halves to even. For example, 10 delivery, 5 extra and a
        ' 120.50 subtotal give 135.5, which becomes 136, while a 119.50 subtotal gives 134.5,
        ' which becomes 134.
        lblgrandtotal.Text = Math.Round(del + extr + subt)
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click

        deleteorder()

    End Sub

    Private Sub deleteorder()
        ' After a confirmed delete, a new frmorder replaces this form as an MDI child of mainfrm
        ' before the result message shows.
        Dim fx = MsgBox("Are your sure you want to delete this Order ?", MsgBoxStyle.YesNo)
        If fx = MsgBoxResult.Yes Then
            Dim db As New rmdb
            Dim pr As New product
            pr.seed = SEED
            Try
                db.deleteorder(pr)
                GnMsgok.status = "Order Deleted  Sucessfully"
                Dim nw As New frmorder
                nw.MdiParent = mainfrm
                ' This form is closed and disposed before the new one is shown, so the new form
                ' starts with its own fresh seed.
                Me.Close()
                Me.Dispose()
                nw.Show()
                nw.WindowState = FormWindowState.Maximized

                GnMsgok.ShowDialog()

            Catch ex As Exception
                GnMsgok.status = "Delete Operation Failed : Error" & ex.Message
                GnMsgok.ShowDialog()

            End Try

        End If

    End Sub

    Private Sub lblgrandtotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblgrandtotal.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub lblcustomersales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcustomersales.Click

    End Sub

    Private Sub txtamountreceived_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamountreceived.TextChanged
        Try
            ' Grand total and amount received are each rounded before subtracting. For example,
            ' 136 and 200.4 give -64. A blank or non-numeric amount throws, and the exception is
            ' swallowed, leaving the balance unchanged.
            lblbalance.Text = Math.Round(Math.Round(CDbl(lblgrandtotal.Text)) - Math.Round(CDbl(txtamountreceived.Text)))
        Catch
        End Try
    End Sub

    Private Function querytable(ByVal sql As String, ByVal ParamArray prms() As SqlParameter) As DataTable
        Dim db As New rmdb
        Dim t As New DataTable
        ' SqlDataAdapter.Fill opens and closes the connection itself, so no explicit Open is
        ' needed. Each call opens a new connection from rmdb.getConnection and disposes it.
        Using cn As New SqlConnection(db.getConnection)
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddRange(prms)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(t)
                End Using
            End Using
        End Using
        Return t
    End Function

    Private Function queryscalar(ByVal sql As String, ByVal ParamArray prms() As SqlParameter) As Object
        Dim db As New rmdb
        Using cn As New SqlConnection(db.getConnection)
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddRange(prms)
                cn.Open()
                ' ExecuteScalar returns the first column of the first row, or Nothing when the
                ' query yields no rows.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Sub querynonquery(ByVal sql As String, ByVal ParamArray prms() As SqlParameter)
        Dim db As New rmdb
        Using cn As New SqlConnection(db.getConnection)
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddRange(prms)
                cn.Open()
                ' Used only for statements whose row count is not needed, such as the KOT copy in
                ' fillkotdtls.
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
