Imports System.Data.SqlClient
''' <summary>
''' Order-entry form: product lines go to temporary detail rows keyed by SEED, are read back to
''' refresh the totals, and are then posted as one order through rmdb. In add mode SEED is a fresh
''' key from getSeed. After an existing order is loaded for edit, SEED holds that order number and
''' the *_editmode calls and views are used instead.
''' </summary>
Public Class frmorder
    ''' <summary>
    ''' Key of the temporary detail rows for this form: the value from getSeed("TMP_ORD") in add
    ''' mode, or the order number while editing. Every query, save and delete on detail rows filters
    ''' on it.
    ''' </summary>
    Dim SEED As String
    ''' <summary>
    ''' Product code of the row last entered in dg, taken from its column 1; the Delete key removes
    ''' the line with this code.
    ''' </summary>
    Dim SeldelID As String
    ''' <summary>
    ''' True for a new order, False once editorder has loaded an existing one or Button4 is pressed.
    ''' It selects which rmdb calls, views and totals query run, and which buttons Timer1 enables.
    ''' </summary>
    Dim addmode As Boolean
    ''' <summary>
    ''' Table whose KOT lines are merged in at load when kotmerge is set; it is also stored on the
    ''' header as tableid when saving.
    ''' </summary>
    Public tblid As Long
    ''' <summary>
    ''' Must be set by the caller before the form loads, because frmorder_Load is the only place
    ''' that checks it.
    ''' </summary>
    Public kotmerge As Boolean = False
    ''' <summary>
    ''' F5 anywhere on the form opens the customer finder and copies its selection into
    ''' txtcustomerid, which then fires TextBox1_TextChanged.
    ''' </summary>
    Private Sub frmorder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            fndcustomer.ShowDialog()
            txtcustomerid.Text = fndcustomer.SelcustomerID
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' The order of steps matters: SEED must exist before fillkotdtls, which inserts rows under it.
    ''' </summary>
    Private Sub frmorder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoSize = False ' Mono applies AutoSize to a maximized form and grows it without end; .NET keeps a maximized form's size

        ' Each load starts a new order; editing is entered later through Button6.
        addmode = True

        ' A new key is drawn on every load, so lines from an earlier form instance are not shown
        ' here.
        Dim obj As New rmdb
        SEED = obj.getSeed("TMP_ORD")
        pb.Width = Me.Width


        dg.AutoGenerateColumns = False

        ' Each wrapper is bound to one numeric entry box together with that box's KeyDown handler.
        Dim qtytb As New numbersonlytextbox(Me.txtqty, False, False, AddressOf Me.txtqty_KeyDown)
        Dim disctb As New numbersonlytextbox(Me.txtdiscount, False, False, AddressOf Me.txtdiscount_KeyDown)
        Dim deltb As New numbersonlytextbox(Me.txtdeliverycharges, False, False, AddressOf Me.txtdeliverycharges_KeyDown)
        Dim extb As New numbersonlytextbox(Me.txtextra, False, False, AddressOf Me.txtextra_KeyDown)

        Fillproduct()
        fillsupplier()
        lblcurr.Text = mainfrm.localcurrency
        ' Lines from every KOT of the table are copied into this order's temporary rows before the
        ' user adds anything.
        If kotmerge Then
            fillkotdtls(Me.tblid)
        End If
    End Sub
    ''' <summary>
    ''' Copies product, qty, rate, discount, amount and tax of all KOT detail rows for the table
    ''' into tmp_tblorderdtls under SEED, then refreshes dg and the totals. Running it twice for the
    ''' same table would copy the lines twice.
    ''' </summary>
    Sub fillkotdtls(ByVal tbl As String)
        Dim obj As New rmdb
        SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.Text, "insert into tmp_tblorderdtls(orderno,productcode,qty,rate,discount,amount,taxcode,flag,taxrate,taxamount)  Select '" + SEED + "',productcode,qty,rate,discount,amount,taxcode,flag,taxrate,taxamount from tblkotdtls where kotno in (select kotno from tblkotmst where tblid='" + tbl + "')")
        filldg()

    End Sub

    ''' <summary>
    ''' Keeps pb as wide as the form.
    ''' </summary>
    Private Sub frmorder_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        pb.Width = Me.Width
    End Sub

    ''' <summary>
    ''' Re-applies button states from addmode on each tick, so a mode change shows up within one
    ''' interval. It also flips lblcustomersales visibility, which makes the sales label blink.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If Not addmode Then
            Button3.Enabled = False
            Button4.Enabled = True
            btndelete.Enabled = True
        End If
        If addmode Then
            Button3.Enabled = True
            Button4.Enabled = False
            btndelete.Enabled = False

        End If

        ' Toggling on each tick makes the label visible every other tick.
        If lblcustomersales.Visible Then
            lblcustomersales.Visible = False
        Else
            lblcustomersales.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The product list is re-queried on every focus, so products added elsewhere appear without
    ''' reopening the form.
    ''' </summary>
    Private Sub cmbproductcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.GotFocus
        Fillproduct()
    End Sub

    Private Sub cmbproductcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.LostFocus
        FillRate()
    End Sub

    Private Sub cmbproductcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductcode.SelectedIndexChanged
        FillRate()
    End Sub

    ''' <summary>
    ''' Binds active products (Flag='0') with productcode as the value and productname as the text;
    ''' the selected code is what FillRate and savedetails read.
    ''' </summary>
    Private Sub Fillproduct()
        Dim obj As New rmdb
        cmbproductcode.ValueMember = "Productcode".ToString
        cmbproductcode.DisplayMember = "productname".ToString
        ' Replacing DataSource resets the selection, which raises SelectedIndexChanged and so
        ' FillRate.
        cmbproductcode.DataSource = (SqlHelper.ExecuteDataset(obj.getConnection(), CommandType.Text, "Select productcode,productname from tblproductmst where Flag='0'")).Tables(0)

    End Sub

    ''' <summary>
    ''' Looks up rate and tax rate for the selected product code into lblrate and lbltaxrate.
    ''' </summary>
    Private Sub FillRate()

        ' Any failure, such as no selection making SelectedValue Nothing, is swallowed and the
        ' labels keep their previous values.
        Try
            Dim qty As Decimal
            If txtqty.Text = "" Then
                qty = 0
            Else
                qty = txtqty.Text
            End If
            Dim prod As New product
            prod.Productcode = Me.cmbproductcode.SelectedValue.ToString

            Dim obj As New rmdb
            lblrate.Text = obj.GetProductRate(prod)
            lbltaxrate.Text = obj.GetTaxrateRate(prod)

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Derives tax from the current line amount and folds it into that amount. With amount 200 and
    ''' tax rate 5, tax becomes 10 and lblamount 210.
    ''' </summary>
    Private Sub filltaxamount()
        Dim taxrate As Decimal

        If lbltaxrate.Text = "" Then
            taxrate = 0
        Else
            taxrate = lbltaxrate.Text
        End If

        Dim amt As Decimal
        If lblamount.Text = "" Then
            amt = 0
        Else
            amt = lblamount.Text
        End If


        ' An empty tax rate or amount counts as 0, so the tax is 0.
        lbltaxamount.Text = (amt * (taxrate / 100))

        ' lblamount then holds the amount including tax, and savedetails stores this figure as the
        ' line amount.
        lblamount.Text = CDec(lblamount.Text) + CDec(lbltaxamount.Text)

    End Sub


    ''' <summary>
    ''' Recomputes the line: GetAmount gets rate, qty, discount and the previous tax amount, then
    ''' filltaxamount adds tax on top of its result. Empty qty, discount or tax fields count as 0.
    ''' </summary>
    Private Sub fillamount()
        Dim qty As Decimal
        If txtqty.Text = "" Then
            qty = 0
        Else
            qty = txtqty.Text
        End If

        Dim disc As Decimal
        If txtdiscount.Text = "" Then
            disc = 0
        Else
            disc = txtdiscount.Text
        End If
        Dim taxamt As Decimal
        If lbltaxamount.Text = "" Then
            taxamt = 0
        Else
            taxamt = lbltaxamount.Text
        End If
        Dim obj As New rmdb

        ' lblrate must already hold a number, so callers run FillRate first.
        lblamount.Text = obj.GetAmount(CDec(lblrate.Text), qty, disc, taxamt)

        ' Tax is recomputed from the new amount here, which updates lbltaxamount after GetAmount
        ' has used the old value.
        filltaxamount()
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown


    End Sub

    ''' <summary>
    ''' Rate is fetched before the amount so fillamount works with the current product's rate on
    ''' every keystroke.
    ''' </summary>
    Private Sub txtqty_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyUp
        FillRate()
        fillamount()

    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

    End Sub

    Private Sub txtdiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscount.KeyDown

    End Sub

    ''' <summary>
    ''' Keeps the discount between 1 and 100 or at 0, and recomputes the line amount on every edit.
    ''' </summary>
    Private Sub txtdiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscount.TextChanged
        ' An empty box is replaced with 0 before the range check, so CDbl never sees an empty
        ' string.
        If txtdiscount.Text = "" Then txtdiscount.Text = 0

        ' Anything below 1 or above 100 is reset to 0: "0.5" and "150" both become 0, while "15"
        ' is kept.
        If CDbl(txtdiscount.Text) > 100 Or CDbl(txtdiscount.Text) < 1 Then
            txtdiscount.Text = 0

        End If
        fillamount()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        savedetails()

    End Sub
    ''' <summary>
    ''' Writes the current entry as a temporary detail row under SEED, then refreshes dg and the
    ''' totals and returns focus to the product box.
    ''' </summary>
    Private Sub savedetails()
        ' Both branches call validateproductline, and at most one runs, depending on addmode.
        If validateproductline() And addmode Then
            FillRate()
            fillamount()
            Dim prod As New product
            prod.seed = SEED
            Debug.Print(prod.ProductRate)

            Dim disc As Decimal
            If Not txtdiscount.Text = "" Then
                disc = txtdiscount.Text
            Else
                disc = 0
            End If
            ' Rate, amount and tax are recomputed just above so the saved line matches what is
            ' shown.
            prod.Productcode = Me.cmbproductcode.SelectedValue
            prod.Qty = txtqty.Text
            Debug.Print(lblrate.Text)
            prod.Rate = lblrate.Text
            Debug.Print(prod.ProductRate)
            prod.disc = disc
            prod.amount = lblamount.Text
            prod.Taxrate = lbltaxrate.Text

            prod.Taxamount = lbltaxamount.Text
            Dim obj As New rmdb
            ' Add mode writes through SavetmpOrderdtls; the edit branch below uses
            ' savetmpOrderdtls_editmode with the same fields.
            obj.SavetmpOrderdtls(prod)
            Debug.Print(prod.ProductRate)
            filldg()
            Me.cmbproductcode.Focus()
        End If

        ' Edit-mode twin of the block above; it differs only in the rmdb call.
        If validateproductline() And Not addmode Then
            FillRate()
            fillamount()
            Dim prod As New product
            Dim obj As New rmdb
            prod.seed = SEED
            Debug.Print(prod.ProductRate)

            Dim disc As Decimal
            If Not txtdiscount.Text = "" Then
                disc = txtdiscount.Text
            Else
                disc = 0
            End If
            prod.Productcode = Me.cmbproductcode.SelectedValue
            prod.Qty = txtqty.Text
            Debug.Print(lblrate.Text)
            prod.Rate = lblrate.Text
            Debug.Print(prod.ProductRate)
            prod.disc = disc
            prod.amount = lblamount.Text
            prod.Taxrate = lbltaxrate.Text

            prod.Taxamount = lbltaxamount.Text

            Dim obj1 As New rmdb
            obj1.savetmpOrderdtls_editmode(prod)
            Debug.Print(prod.ProductRate)
            filldg()
            Me.cmbproductcode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Rebinds dg to this SEED's lines sorted by product name, using the add or edit view, then
    ''' recomputes subtotal and grand total.
    ''' </summary>
    Private Sub filldg()


        If addmode Then

            Dim obj As New rmdb
            dg.DataSource = obj.fillgrid("Select * from vw_tmporderdtls where orderno='" + SEED + "' order by productname")

            fillsubtotal()
        End If

        If Not addmode Then

            Dim obj As New rmdb
            ' The edit view is filtered on the order number in SEED.
            dg.DataSource = obj.fillgrid("Select * from vw_tmporderdtls_EDITMODE where orderno='" + SEED + "' order by productname")
            fillsubtotal()
        End If

    End Sub


    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs on every cell entry, so SeldelID always follows the current row.
    ''' </summary>
    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        Dim r As Integer = dg.CurrentRow.Index
        SeldelID = dg.Item(1, r).Value

    End Sub

    ''' <summary>
    ''' Delete key removes the line whose code is in SeldelID after a Yes/No prompt. Add and edit
    ''' mode use different rmdb delete calls.
    ''' </summary>
    Private Sub dg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg.KeyDown

        ' The RowCount check prevents a prompt when dg is empty.
        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And addmode Then

            Dim msg = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" + SeldelID + "'", MsgBoxStyle.YesNo)
            If msg = MsgBoxResult.Yes Then

                Dim prod As New product
                Dim obj As New rmdb
                prod.Productcode = SeldelID
                prod.seed = SEED
                obj.DeleteProductLine(prod)

                filldg()
            End If
        End If

        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And Not addmode Then

            Dim msg = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" + SeldelID + "'", MsgBoxStyle.YesNo)
            If msg = MsgBoxResult.Yes Then

                Dim prod As New product
                Dim obj As New rmdb
                prod.Productcode = SeldelID
                prod.seed = SEED
                ' The edit-mode delete uses the same product code and SEED as the add-mode one.
                obj.DeleteProductLine_editmode(prod)

                filldg()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the shown line count from dg on each tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        lblcnt.Text = dg.RowCount
    End Sub

    Private Sub txtcustomerid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcustomerid.DoubleClick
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

    ''' <summary>
    ''' Runs only when the text parses as an Integer. The parse and back-conversion turn "007" into
    ''' "7" for the address lookup, while fillhistory gets the raw text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomerid.TextChanged

        ' Partly typed or non-numeric ids do nothing here, so the labels keep the last customer
        ' found.
        If Integer.TryParse(txtcustomerid.Text, Nothing) Then
            Dim CustomerID1 As Integer = txtcustomerid.Text
            Dim customerid2 As String = CustomerID1
            filladdress(customerid2)
            ' Runs on each change that parses, so typing "12" loads the history and shows the
            ' summary box twice.
            fillhistory(txtcustomerid.Text)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fndcustomer.ShowDialog()

        txtcustomerid.Text = fndcustomer.SelcustomerID

    End Sub
    ''' <summary>
    ''' Fills name, delivery address and remark from the first matching customer row; with no match
    ''' the labels keep their old text.
    ''' </summary>
    Private Sub filladdress(ByVal CustomerID1 As String)
        Dim obj As New rmdb
        Dim dt As New DataTable
        dt = obj.fillgrid("Select * from tblcustomermst where customerid ='" + CustomerID1 + "'")
        If dt.Rows.Count >= 1 Then
            lblcustomername.Text = dt.Rows(0)("Customername")
            lbladd1.Text = dt.Rows(0)("DAddressline1")
            lbladd2.Text = dt.Rows(0)("DAddressline2")
            lblremark.Text = dt.Rows(0)("remark")
        End If
    End Sub

    Private Sub lbladd3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles rbcard2.Paint

    End Sub


    ''' <summary>
    ''' Lists suppliers with Flag='0'; the supplier id is the value that SaveOrder stores on the
    ''' header.
    ''' </summary>
    Private Sub fillsupplier()
        Dim obj As New rmdb
        cmbsupplier.DataSource = obj.fillgrid("Select * from tblsuppliermst where Flag='0'")
        cmbsupplier.DisplayMember = "suppliername"
        cmbsupplier.ValueMember = "Supplierid"
    End Sub
    ''' <summary>
    ''' Reloads the supplier list on focus and restores the previous choice, because a new
    ''' DataSource would reset the selection.
    ''' </summary>
    Private Sub cmbsupplier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsupplier.GotFocus
        Dim sel As Object = cmbsupplier.SelectedValue
        fillsupplier()
        If sel IsNot Nothing Then cmbsupplier.SelectedValue = sel
    End Sub

    Private Sub cmbsupplier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsupplier.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Needs a selected product and a qty of at least 1, and marks each failing control on err1.
    ''' </summary>
    Private Function validateproductline() As Boolean
        Dim x As Boolean = True
        err1.Clear()
        ' Typed text that matches no list entry leaves SelectedValue as Nothing and fails here.
        If cmbproductcode.Text = "" Or cmbproductcode.SelectedValue Is Nothing Then
            Me.err1.SetError(Me.cmbproductcode, "Select a Valid Product")
            x = False
        End If
        If txtqty.Text = "" Then
            Me.err1.SetError(Me.txtqty, "Enter Qty")
            x = False
        Else
            ' A qty of 0.5 fails here because it is below 1.
            If CDbl(txtqty.Text) < 1 Then
                Me.err1.SetError(Me.txtqty, "Enter Qty")
                x = False
            End If
            ' Reached only when qty is not empty. When it is empty the function ends without a
            ' Return and yields False, which matches x.
            Return x
        End If
    End Function

    ''' <summary>
    ''' Header checks before saving: a customer id, a supplier name and at least one line in dg.
    ''' </summary>
    Private Function validateHdr() As Boolean

        Dim x As Boolean = True
        err1.Clear()

        If txtcustomerid.Text = "" Then
            ' The customer error is shown on cmbproductcode, not on txtcustomerid.
            Me.err1.SetError(Me.cmbproductcode, "Enter customername")
            x = False
        End If
        If cmbsupplier.Text = "" Then
            Me.err1.SetError(Me.cmbsupplier, "Select Supplier Name")
            x = False
        End If
        If dg.RowCount < 1 Then
            Me.err1.SetError(Me.cmbproductcode, "Add at least one product !")
            x = False
        End If
        Return x
    End Function

    ''' <summary>
    ''' Builds the header from the form and mainfrm, then saves it with the SEED lines. In add mode
    ''' it returns saveorder's result. In edit mode it saves, swaps this form for a fresh frmorder
    ''' and returns Nothing.
    ''' </summary>
    Private Function SaveOrder() As String
        Dim y As String

        If validateHdr() And dg.RowCount >= 1 Then
            MsgBox("INSIDE")

            Dim obj As New rmdb
            Dim hdr As New rm
            Dim withvalue As Long

            ' Ordertype is 2 when cs is checked and 1 otherwise; editorder maps 1 back to hd and 2
            ' to cs.
            If cs.Checked Then
                withvalue = 2
            Else
                withvalue = 1
            End If
            Dim prod As New product
            prod.seed = SEED

            hdr.customerid = txtcustomerid.Text
            hdr.userid = mainfrm.userid
            hdr.supplierid = Me.cmbsupplier.SelectedValue
            hdr.Ordertype = withvalue
            hdr.companycode = mainfrm.companycode
            hdr.loccode = mainfrm.loccode
            hdr.GrandTotal = lblgrandtotal.Text

            ' Ordertype 2 gives state "1", and any other type gives "0".
            If withvalue = "2" Then
                hdr.state = "1"
            Else
                hdr.state = "0"
            End If
            ' Pay mode codes are 1 cash, 2 card and 3 credit, the same codes editorder reads back.
            ' With no option checked, paymode is left unset.
            If rbcash.Checked Then
                hdr.paymode = 1
            End If
            If rbcredit.Checked Then
                hdr.paymode = 3
            End If
            If rbcard.Checked Then
                hdr.paymode = 2
            End If
            ' Empty charge boxes count as 0, as in calculategrandtotal.
            Dim delc As Decimal
            If txtdeliverycharges.Text = "" Then
                delc = 0
            Else
                delc = txtdeliverycharges.Text
            End If
            Dim extc As Decimal
            If txtextra.Text = "" Then
                extc = 0
            Else
                extc = txtextra.Text
            End If
            hdr.excharges = extc
            hdr.delcharges = delc
            hdr.tableid = Me.tblid

            ' A failure in either save path is shown in a GnMsgok box instead of being raised, and
            ' the form stays open with its data.
            Try
                If addmode Then


                    ' Button3 ignores this return value.
                    y = obj.saveorder(prod, hdr)
                    Return y

                Else
                    ' The edit save passes the same prod and hdr shape as the add-mode save.
                    obj.saveorder_editmode1(prod, hdr)
                    ' The replacement form is created before this one closes, so the user lands on
                    ' a blank order form before the success box appears.
                    Dim f As New frmorder
                    Dim g As New GnMsgok
                    g.status = "Order Saved Sucessfully"

                    f.MdiParent = mainfrm
                    Me.Close()
                    Me.Dispose()
                    f.Show()
                    f.WindowState = FormWindowState.Maximized
                    g.ShowDialog()

                End If


            Catch xp As Exception
                Dim x As New GnMsgok

                x.status = "Save Operation Failed : Reason " + xp.Message
                x.ShowDialog()
            End Try
        End If

        ' Reached when validation fails or after the edit path; y is then Nothing.
        Return y
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        SaveOrder()

    End Sub

    Private Sub hd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hd.CheckedChanged
        If hd.Checked Then
            rbcard.Enabled = False
            rbcash.Enabled = True
            rbcash.Checked = True

        Else
            rbcash.Enabled = True
            rbcard.Enabled = True


        End If
    End Sub

    Private Sub fillhistory(ByVal Customerid As String)

        Dim obj As New rmdb
        tc.DataSource = obj.fillgrid("Select * from vw_billedhist where customerid='" + Customerid + "'")
        dgfresh.DataSource = obj.fillgrid("Select * from vw_freshhist where customerid='" + Customerid + "'")
        dgfav.DataSource = obj.fillgrid("select top 10  productname,max(qty) as [Qty PurchasedTillDate] from vw_productwisesales  where customerid='" + Customerid + "' group by productname order by max(qty) desc   ")
        Dim cstmr As New rm
        cstmr.customerid = txtcustomerid.Text
        If txtcustomerid.Text <> "" Then
            Dim csales = obj.getcustomersales(cstmr)
            lblcustomersales.Text = "Sales Till Date  : " & csales

            Dim dt As New DataTable
            dt = obj.fillgrid("Select * from vw_customerdtl where customerid ='" + Me.txtcustomerid.Text + "'")
            If dt.Rows.Count >= 1 Then
                Dim placedOrders = CStr(dt.Rows(0)("PlacedOrders"))
                Dim CancelledOrders = CStr(dt.Rows(0)("CancelledOrders"))
                Dim Sales = CStr(dt.Rows(0)("Sales"))
                GnMsgok.status = " This Customer Has Placed Total  " & placedOrders & " Orders Till date .Cancelled Orders :" & CancelledOrders & " ,Total Sales Given :" & Sales
                GnMsgok.ShowDialog()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Opens the order finder and, if a key was chosen, loads that order for editing.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        fndorders.ShowDialog()
        If fndorders.SelKey <> "" Then
            ' Mode and key are saved so a failed load restores the form to its earlier order.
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

    ''' <summary>
    ''' Switches to edit mode on the given order. INITEDITORDER is called for that order before dg
    ''' is filled from the edit view. Then customer, supplier, order type, pay mode and charges are
    ''' copied from tblordermst.
    ''' </summary>
    Private Sub editorder(ByVal Orderno As String)
        addmode = False
        ' From here on, filldg, fillsubtotal and the deletes all use the order number as their
        ' key.
        SEED = Orderno
        Dim obj As New rmdb
        Dim prod As New product
        prod.seed = Orderno
        ' Must run before filldg, which reads the edit-mode view for this key.
        obj.INITEDITORDER(prod)

        filldg()


        Dim obj2 As New rmdb
        Dim dt As New DataTable
        ' Setting txtcustomerid below fires TextBox1_TextChanged, which loads address and history
        ' and shows the summary box.
        dt = obj.fillgrid("select * from tblordermst where Orderno='" + Orderno + "'")
        If dt.Rows.Count >= 1 Then
            txtcustomerid.Text = dt.Rows(0)("customerid")
            ' The supplier is restored by matching its name in cmbsupplier's text, not by its id.
            cmbsupplier.Text = SqlHelper.ExecuteScalar(obj.getConnection, CommandType.Text, "Select suppliername from tblsuppliermst where supplierid='" + CStr(dt.Rows(0)("supplierid")) + "'")
            Dim ord_Type As String
            ' Ordertype 1 checks hd and 2 checks cs; any other value leaves both as they were.
            ord_Type = dt.Rows(0)("ordertype")
            If ord_Type = "1" Then
                hd.Checked = True
            ElseIf ord_Type = "2" Then
                cs.Checked = True
            End If
            Dim paymode As String
            ' Pay mode maps 1 to cash, 2 to card and 3 to credit, mirroring SaveOrder.
            paymode = dt.Rows(0)("paymode")
            If paymode = "1" Then
                rbcash.Checked = True
            ElseIf paymode = "2" Then
                rbcard.Checked = True
            ElseIf paymode = "3" Then
                rbcredit.Checked = True

            End If
            txtdeliverycharges.Text = dt.Rows(0)("delcharges")
            Me.txtextra.Text = dt.Rows(0)("excharges")
        End If

    End Sub
    ''' <summary>
    ''' Forces the edit-mode path of SaveOrder.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        addmode = False
        SaveOrder()

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub txtdeliverycharges_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeliverycharges.KeyDown


    End Sub

    ''' <summary>
    ''' Each change to the delivery charge, like the extra charge below, recomputes the grand total.
    ''' </summary>
    Private Sub txtdeliverycharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdeliverycharges.TextChanged

        calculategrandtotal()
    End Sub

    Private Sub txtextra_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtextra.KeyDown

    End Sub

    Private Sub txtextra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtextra.TextChanged
        calculategrandtotal()
    End Sub


    ''' <summary>
    ''' Sums the line amounts for the current key (0 when there are none) into lblsubtotal, then
    ''' updates the grand total.
    ''' </summary>
    Private Sub fillsubtotal()
        Dim obj As New rmdb
        If addmode Then
            lblsubtotal.Text = SqlHelper.ExecuteScalar(obj.getConnection, CommandType.Text, "Select coalesce(sum(amount),0) from tmp_tblorderdtls where orderno='" + SEED + "'")
        End If
        If Not addmode Then
            ' In edit mode the rows are matched on the refdocno stored in tblordermst for this
            ' order, not on SEED directly.
            lblsubtotal.Text = SqlHelper.ExecuteScalar(obj.getConnection, CommandType.Text, "Select coalesce(sum(amount),0) from tmp_edittblorderdtls where orderno= (Select refdocno from tblordermst where orderno='" + SEED + "')")
        End If
        calculategrandtotal()

    End Sub
    ''' <summary>
    ''' Grand total is delivery charge plus extra charge plus subtotal, rounded to a whole number,
    ''' with empty boxes counted as 0.
    ''' </summary>
    Private Sub calculategrandtotal()
        Dim delc As Decimal
        If txtdeliverycharges.Text = "" Then
            delc = 0
        Else
            delc = txtdeliverycharges.Text
        End If
        Dim extc As Decimal
        If txtextra.Text = "" Then
            extc = 0
        Else
            extc = txtextra.Text
        End If
        Dim subtot As Decimal
        If lblsubtotal.Text = "" Then
            subtot = 0
        Else
            subtot = lblsubtotal.Text
        End If
        ' Math.Round on a Decimal rounds halves to even: 10 + 5 + 120.50 = 135.50 gives 136, while
        ' 134.50 gives 134.
        lblgrandtotal.Text = Math.Round(delc + extc + subtot)


    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        deleteorder()
    End Sub

    ''' <summary>
    ''' After a Yes, deletes the order under SEED and replaces this form with a fresh frmorder. On
    ''' failure the error message is shown and the form stays open.
    ''' </summary>
    Private Sub deleteorder()
        Dim msg = MsgBox("Are your sure you want to delete this Order ?", MsgBoxStyle.YesNo)
        If msg = MsgBoxResult.Yes Then
            Dim obj As New rmdb
            Dim prod As New product
            prod.seed = SEED

            Try
                obj.deleteorder(prod)
                GnMsgok.status = "Order Deleted  Sucessfully"

                ' The replacement form is opened before the success message, as in the edit save.
                Dim f As New frmorder
                f.MdiParent = mainfrm
                Me.Close()
                Me.Dispose()
                f.Show()
                f.WindowState = FormWindowState.Maximized
                GnMsgok.ShowDialog()

            Catch xp As Exception

                GnMsgok.status = "Delete Operation Failed : Error" + xp.Message
                GnMsgok.ShowDialog()

            End Try
        End If
    End Sub

    Private Sub lblgrandtotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblgrandtotal.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub lblcustomersales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblcustomersales.Click

    End Sub

    ''' <summary>
    ''' Shows the change due: the rounded grand total minus the rounded amount received.
    ''' </summary>
    Private Sub txtamountreceived_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamountreceived.TextChanged
        Try
            ' Both values are rounded before subtracting, so 135.6 received against a total of 136
            ' gives a balance of 0. Empty or non-numeric input throws and leaves the old balance
            ' shown.
            lblbalance.Text = Math.Round(Math.Round(CDbl(lblgrandtotal.Text)) - Math.Round(CDbl(txtamountreceived.Text)))
        Catch

        End Try
    End Sub

End Class
