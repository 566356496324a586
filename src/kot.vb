Imports System.Data.SqlClient
Public Class kot
    ''' <summary>
    ''' Kot number of the order on screen. kot_Load takes it from getSeed("TMP_ORD"), and editorder
    ''' replaces it with the chosen order. Every line save, grid load, subtotal, line delete, kot
    ''' delete and final save is keyed on this value.
    ''' </summary>
    Dim SEED As String
    ''' <summary>
    ''' Product code from column 2 of the current grid row, cached by dg_CellEnter. The Delete key
    ''' deletes the line with this code and shows it in the confirmation.
    ''' </summary>
    Dim SeldelID As String
    ''' <summary>
    ''' True for a new kot and False once editorder has loaded an existing one. It decides which
    ''' line-delete routine dg_KeyDown calls and whether filldg refreshes the table history. Timer1
    ''' also reads it to switch Button3 and btndelete.
    ''' </summary>
    Dim addmode As Boolean
    ''' <summary>
    ''' Column 1 of the current grid row, cached by dg_CellEnter and passed as the tableID when a
    ''' line is deleted.
    ''' </summary>
    Dim SID As String
    ''' <summary>
    ''' The caller sets tblid1 and tblname2 before the form loads, and kot_Load selects that table
    ''' from them. deleteorder fills them on a fresh form to reopen the same table.
    ''' </summary>
    Public tblid1 As String
    Public tblname2 As String
    ''' <summary>
    ''' KeyPreview is on, so these keys work from any control on the form. Errors from F2 are
    ''' shown in a message box, and errors from F10 are not caught.
    ''' </summary>
    Private Sub kot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F4 opens the customer finder modally, and the form is maximized again once the dialog
        ' returns.
        If e.KeyCode = Keys.F4 Then
            fndcustomer.ShowDialog()
            Me.WindowState = FormWindowState.Maximized
        End If

        If e.KeyCode = Keys.F2 Then
            Try
                savedetails()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' F10 runs the same save as Button3. On success the form closes itself and shows the
        ' status dialog.
        If e.KeyCode = Keys.F10 Then
            SaveOrder()
        End If
        If e.KeyCode = Keys.F12 Then
            Me.Close()
        End If
    End Sub
    Private Sub kot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoSize = False ' Mono applies AutoSize to a maximized form and grows it without end; .NET keeps a maximized form's size
        ' pb is kept as wide as the form here and in the Resize and ResizeBegin handlers.
        pb.Width = Me.Width
        pnlhistory.Visible = False
        addmode = True
        Dim S As New rmdb
        ' The kot number is fetched before anything binds or saves, because savedetails and filldg
        ' key on SEED.
        SEED = S.getSeed("TMP_ORD")
        pb.Width = Me.Width
        dg.AutoGenerateColumns = False
        ' Quantity and discount boxes get numbersonlytextbox behaviour, and each wrapper is given
        ' the box's own KeyDown handler.
        Dim ctrlproductcode As numbersonlytextbox = New numbersonlytextbox(txtqty, False, False, AddressOf txtqty_KeyDown)
        Dim ctrldiscount As numbersonlytextbox = New numbersonlytextbox(txtdiscount, False, False, AddressOf txtdiscount_KeyDown)
        ' Both lists are bound before the preset table is selected below. Selecting a table needs
        ' the table list to already hold that value.
        Fillproduct()
        FILLTABLE()

        lblcurr.Text = mainfrm.localcurrency
        ddtable.Text = tblname2
        ddtable.SelectedValue = CLng(tblid1) ' Mono matches SelectedValue by type, and tblid is a number
        ' Add-line is enabled and the table dropdown is locked, so the table chosen by the caller
        ' stays fixed for this kot. Unbilled items already ordered for it are then loaded.
        Button1.Enabled = True
        Button2.Enabled = False
        ddtable.Enabled = False
        fillhistory(ddtable.SelectedValue)
        ' Binding a DataSource selects the first product. Clearing the text means
        ' validateproductline rejects a line until the user picks a product.
        cmbproductcode.Text = ""

    End Sub
    Private Sub kot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        pb.Width = Me.Width
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 keeps the buttons in step with addmode. In add mode Button3 is on and btndelete
        ' is off, and in edit mode it is the reverse.
        If addmode = False Then
            Button3.Enabled = False
            btndelete.Enabled = True
        End If
        If addmode = True Then
            Button3.Enabled = True
            btndelete.Enabled = False
        End If
    End Sub


    Private Sub cmbproductcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.GotFocus

    End Sub

    Private Sub cmbproductcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.LostFocus
        ' Rate labels are refreshed both when the product is picked from the list and when focus
        ' leaves after typing.
        FillRate()
    End Sub

    Private Sub cmbproductcode_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductcode.RightToLeftChanged

    End Sub

    Private Sub cmbproductcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductcode.SelectedIndexChanged
        FillRate()

    End Sub
    Private Sub Fillproduct()
        Dim rm1 As New rmdb
        cmbproductcode.ValueMember = "Productcode".ToString
        cmbproductcode.DisplayMember = "productname".ToString
        ' Only products whose Flag is 0 are listed. The value is productcode and the shown text is
        ' productname.
        cmbproductcode.DataSource = SqlHelper.ExecuteDataset(rm1.getConnection, CommandType.Text, "Select productcode,productname from tblproductmst where Flag='" & 0 & "'").Tables(0)
    End Sub
    ''' <summary>
    ''' Looks up the selected product's rate and tax rate through rmdb into lblrate and lbltaxrate.
    ''' Any error, such as no selection making SelectedValue Nothing, is swallowed and the labels
    ''' keep their last values.
    ''' </summary>
    Private Sub FillRate()
        Try
            Dim pcode As Decimal
            If txtqty.Text = "" Then
                pcode = Nothing
            Else
                pcode = txtqty.Text
            End If
            Dim pr As New product
            pr.Productcode = cmbproductcode.SelectedValue.ToString
            Dim rm1 As New rmdb
            lblrate.Text = rm1.GetProductRate(pr)
            lbltaxrate.Text = rm1.GetTaxrateRate(pr)
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Tax is lblamount × taxrate / 100, and that tax is then added to lblamount. Example: amount
    ''' 200 at 5% gives tax 10 and amount 210. This must run once right after GetAmount resets
    ''' lblamount, or the tax would be added again.
    ''' </summary>
    Private Sub filltaxamount()
        Dim rate, taxrate As Decimal

        If lbltaxrate.Text = "" Then
            ' An empty label leaves the Decimal at Nothing, which is 0, so a product with no tax
            ' rate adds 0 tax.
            taxrate = Nothing
        Else
            taxrate = lbltaxrate.Text
        End If
        If lblamount.Text = "" Then
            rate = Nothing
        Else
            rate = lblamount.Text
        End If
        lbltaxamount.Text = rate * (taxrate / 100)
        lblamount.Text = CDec(lblamount.Text) + CDec(lbltaxamount.Text)
    End Sub


    ''' <summary>
    ''' Reads quantity, discount and the tax label, with empty boxes counting as 0, and asks
    ''' rmdb.GetAmount for the line amount from the rate label. filltaxamount then adds the tax. The
    ''' tax passed in is whatever lbltaxamount holds from the previous calculation.
    ''' </summary>
    Private Sub fillamount()
        Dim pcode, disc, Staxamount As Decimal
        If txtqty.Text = "" Then
            pcode = Nothing
        Else
            pcode = txtqty.Text
        End If
        If txtdiscount.Text = "" Then
            disc = Nothing
        Else
            disc = txtdiscount.Text
        End If
        If lbltaxamount.Text = "" Then
            Staxamount = Nothing
        Else
            Staxamount = lbltaxamount.Text
        End If
        Dim rm1 As New rmdb
        lblamount.Text = rm1.GetAmount(lblrate.Text, pcode, disc, Staxamount)
        filltaxamount()


    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown


    End Sub

    Private Sub txtqty_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyUp
        ' Every key release in the quantity box refreshes the rate and recomputes the amount, so
        ' the labels follow typing.
        FillRate()
        fillamount()
    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

    End Sub

    Private Sub txtdiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscount.KeyDown


    End Sub

    Private Sub txtdiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscount.TextChanged
        ' Discount is normalised: empty text, or any value above 100 or below 1, becomes 0.
        ' Example: 150 → 0 and 0.5 → 0, while 10 stays. Setting the text re-enters this handler
        ' before fillamount runs.
        If txtdiscount.Text = "" Then
            txtdiscount.Text = 0
        End If
        If CDbl(txtdiscount.Text) > 100 Or CDbl(txtdiscount.Text) < 1 Then
            txtdiscount.Text = 0
        End If
        fillamount()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        savedetails()
    End Sub
    ''' <summary>
    ''' Validates the line, then recomputes rate and amount from the current inputs so the stored
    ''' line matches what is shown. The line is copied into a product tagged with SEED and saved
    ''' through Savekotdtls. The grid is then reloaded and the product box cleared for the next
    ''' entry.
    ''' </summary>
    Private Sub savedetails()
        If validateproductline() = True Then
            FillRate()
            fillamount()
            Dim P As New product
            Dim disc As Decimal
            P.seed = SEED
            Debug.Print(P.ProductRate)

            ' An empty discount box is stored as 0.
            If txtdiscount.Text <> "" Then
                disc = txtdiscount.Text
            Else
                disc = 0
            End If
            P.Productcode = cmbproductcode.SelectedValue
            P.Qty = txtqty.Text
            Debug.Print(lblrate.Text)
            P.Rate = lblrate.Text
            Debug.Print(P.ProductRate)
            P.disc = disc
            P.amount = lblamount.Text
            P.Taxrate = lbltaxrate.Text
            P.Taxamount = lbltaxamount.Text
            Dim s As New rmdb
            s.Savekotdtls(P)
            Debug.Print(P.ProductRate)
            ' Reloading from the view shows the new line and updates the running total.
            filldg()
            cmbproductcode.Focus()
            cmbproductcode.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Both modes load the vw_kotdtls rows for SEED, sorted by product name. A total is computed
    ''' when rows exist, otherwise the total shows 0. Only edit mode also refreshes the table
    ''' history panel.
    ''' </summary>
    Private Sub filldg()
        If addmode = True Then
            Dim rd As New rmdb
            dg.DataSource = SqlHelper.ExecuteDataset(rd.getConnection, CommandType.Text, "Select * from vw_kotdtls where kotno=@kotno order by productname", TextParam("@kotno", SEED)).Tables(0)
            If dg.Rows.Count >= 1 Then
                fillsubtotal()
            Else
                lblgrandtotal.Text = "0"
            End If
        End If
        If addmode = False Then
            Dim rd As New rmdb
            dg.DataSource = SqlHelper.ExecuteDataset(rd.getConnection, CommandType.Text, "Select * from vw_kotdtls where KOTNO=@kotno order by productname", TextParam("@kotno", SEED)).Tables(0)
            If dg.Rows.Count >= 1 Then
                fillsubtotal()
                fillhistory(ddtable.SelectedValue)

            Else
                lblgrandtotal.Text = "0"
            End If
        End If
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        ' Caches the current row's column 2 as the product code and column 1 as SID for the Delete
        ' key. Any error, such as no current row, is ignored and the earlier values stay.
        Try
            Dim ind As Integer
            ind = Me.dg.CurrentRow.Index
            SeldelID = dg.Item(2, ind).Value
            SID = dg.Item(1, ind).Value
            Debug.Print(SID)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dg_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg.KeyDown
        ' Delete asks for confirmation, then removes the line identified by the cached code, SID
        ' and SEED. Add mode uses DeleteProductLine and edit mode uses DeleteProductLine_editmode,
        ' and the grid and total are reloaded afterwards.
        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And addmode = True Then
            Dim I As Object
            I = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" & SeldelID & "'", MsgBoxStyle.YesNo)
            If I = MsgBoxResult.Yes Then
                Dim p As New product
                Dim s As New rmdb
                p.Productcode = SeldelID
                p.seed = SEED
                p.tableID = SID
                s.DeleteProductLine(p)
                filldg()
            End If
        End If
        If e.KeyCode = Keys.Delete And dg.RowCount >= 1 And addmode = False Then
            Dim I As Object
            I = MsgBox("Are you Sure you want to Delete this Product from  Order ? : Productcode '" & SeldelID & "'", MsgBoxStyle.YesNo)
            If I = MsgBoxResult.Yes Then
                Dim p As New product
                Dim s As New rmdb
                p.Productcode = SeldelID
                p.seed = SEED
                p.tableID = SID
                s.DeleteProductLine_editmode(p)
                filldg()
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Timer2 mirrors the grid row count into lblcnt.
        lblcnt.Text = dg.RowCount
    End Sub

    Private Sub txtcustomerid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        fndcustomer.ShowDialog()
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub txtcustomerid_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub txtcustomerid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F4 Then
            fndcustomer.ShowDialog()
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub


    Private Sub lbladd3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub


    ''' <summary>
    ''' Needs a product that is in the list and a quantity of at least 1. Errors are set on err1
    ''' against the offending box. The quantity text is compared numerically, so "0" fails and "2"
    ''' passes.
    ''' </summary>
    Private Function validateproductline() As Boolean
        Dim result As Boolean = True
        err1.Clear()
        If cmbproductcode.Text = "" Or cmbproductcode.SelectedValue Is Nothing Then
            err1.SetError(cmbproductcode, "Select a Valid Product")
            result = False
        End If
        If txtqty.Text = "" Then
            err1.SetError(txtqty, "Enter Qty")
            result = False
        ElseIf txtqty.Text < 1 Then
            err1.SetError(txtqty, "Enter Qty")
            result = False
        Else
            Return result
        End If
    End Function
    ''' <summary>
    ''' A kot needs at least one line. The error is shown against the product box, where lines are
    ''' entered.
    ''' </summary>
    Private Function validateHdr() As Boolean
        Dim result As Boolean = True
        err1.Clear()
        If dg.RowCount < 1 Then
            err1.SetError(cmbproductcode, "Add at least one product !")
            result = False
        End If
        Return result
    End Function
    ''' <summary>
    ''' Saves the kot header through savenewkot with SEED, the logged-in user id and the table id,
    ''' and sets the success text. The form closes before the status dialog is shown.
    ''' </summary>
    Private Function SaveOrder() As Long
        If validateHdr() = True And dg.RowCount >= 1 Then
            Dim s As New rmdb
            s.savenewkot(SEED.ToString, mainfrm.userid, ddtable.SelectedValue.ToString)
            'Macro for showing success Msg  
            GnMsgok.status = "KOT Saved Sucessfully: Kot No " & SEED
            ' init.ini is read from the current working directory. KOT/QUICKPRINT defaults to "0",
            ' and only "1" prints the kot at once.
            Dim xini As New Clsini(Environment.CurrentDirectory & "\init.ini")
            Dim quickprint As String = xini.GetString("KOT", "QUICKPRINT", "0")
            If quickprint = "1" Then
                Dim p As New rmdb
                p.printkot(SEED.ToString)
            End If
            Me.Close()
            If Me.Modal Then Me.Hide() Else Me.Dispose() ' Mono's modal loop waits for a quit message once its dialog is disposed
            GnMsgok.ShowDialog()
            'save is complete 
        End If
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SaveOrder()
        'SAVE operation is complete
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The finder returns an empty SelKey when nothing was picked, and then no edit is started.
        fndkot.ShowDialog()
        If fndkot.SelKey <> "" Then
            editorder(fndkot.SelKey)
        End If
    End Sub
    ''' <summary>
    ''' addmode and SEED are set before filldg so that filldg loads this kot and takes the edit
    ''' branch. An unknown kot number makes Rows(0) throw, and the Catch then restores the mode and
    ''' kot number and shows the error.
    ''' </summary>
    Public Sub editorder(ByVal Orderno As String)
        ' Kept so a failed load can put the form back on the kot it showed before.
        Dim oldaddmode As Boolean = addmode
        Dim oldseed As String = SEED
        Try
            Dim rm As New rmdb
            Dim tb As New DataTable
            ' Finds the table that holds this kot and rebinds the dropdown to that table alone.
            tb = SqlHelper.ExecuteDataset(rm.getConnection, CommandType.Text, "Select tblid  from vw_tblstatus where kotno =@kotno", TextParam("@kotno", Orderno)).Tables(0)
            Dim tbl As Object = CStr(tb.Rows(0)("tblid"))
            FILLTABLE_IN_EDIT(tbl)
            addmode = False
            SEED = Orderno
            Dim r As New rmdb
            Dim p As New product
            p.seed = Orderno
            ' INITKOTEDIT runs on the kot before its lines are loaded into the grid.
            r.INITKOTEDIT(p)
            filldg()
            Dim s As New rmdb
            Dim dt2 As New DataTable
            dt2 = SqlHelper.ExecuteDataset(r.getConnection, CommandType.Text, "select * from tblkotdtls where kotno=@kotno", TextParam("@kotno", Orderno)).Tables(0)
            ' When tblkotdtls has lines for the kot, the grid is rebound to the view without the
            ' product-name sort. Otherwise the filldg result stays.
            If dt2.Rows.Count < 1 Then
            Else
                dg.DataSource = SqlHelper.ExecuteDataset(r.getConnection, CommandType.Text, "Select * from vw_kotdtls where kotno=@kotno", TextParam("@kotno", Orderno)).Tables(0)

            End If
        Catch ex As Exception
            addmode = oldaddmode
            SEED = oldseed
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        addmode = False
        SaveOrder()
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint
    End Sub


    Private Sub txtdeliverycharges_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub txtdeliverycharges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calculategrandtotal()
    End Sub

    Private Sub txtextra_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub txtextra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calculategrandtotal()
    End Sub
    ''' <summary>
    ''' The total is the sum of amount over lines whose markedfordel is null. coalesce turns a kot
    ''' with no such lines into 0. Both modes run the same query, and errors are shown in a message
    ''' box.
    ''' </summary>
    Private Sub fillsubtotal()
        Try
            Dim s As New rmdb
            If addmode = True Then
                lblgrandtotal.Text = SqlHelper.ExecuteScalar(s.getConnection, CommandType.Text, "Select coalesce(sum(amount),0) from vw_kotdtls where kotno=@kotno and markedfordel is null", TextParam("@kotno", SEED))
            End If
            If addmode = False Then
                lblgrandtotal.Text = SqlHelper.ExecuteScalar(s.getConnection, CommandType.Text, "Select coalesce(sum(amount),0) from vw_kotdtls where kotno=@kotno and markedfordel is null", TextParam("@kotno", SEED))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub calculategrandtotal()
        Dim subtotal, Totaltax, DelCharges As Decimal
        lblgrandtotal.Text = subtotal + Totaltax + DelCharges
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        deleteorder()
    End Sub
    ''' <summary>
    ''' After confirmation, deletes the kot through deletekot. On success it opens a fresh kot form
    ''' for the same table as an MDI child, closes this one and shows the status dialog. On failure
    ''' the error text goes into the dialog instead.
    ''' </summary>
    Private Sub deleteorder()
        Dim R As Object
        R = MsgBox("Are your sure you want to delete this K.O.T ?", MsgBoxStyle.YesNo)
        If R = MsgBoxResult.Yes Then
            Dim s As New rmdb
            Dim p As New product
            p.seed = SEED
            Try
                s.deletekot(p)
                GnMsgok.status = "Kot Deleted  Sucessfully"
                Dim k As New kot
                ' Table id and name are read before this form is disposed, because the dropdown is
                ' gone afterwards. They are set before Show so the new form's Load selects that
                ' table.
                k.tblid1 = CStr(ddtable.SelectedValue)
                k.tblname2 = ddtable.Text
                k.MdiParent = mainfrm
                Me.Close()
                Me.Dispose()
                k.Show()
                k.WindowState = FormWindowState.Maximized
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

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub lblcustomersales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ddtable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Lists the tables for the location and company held by mainfrm.
    ''' </summary>
    Private Sub FILLTABLE()
        Dim rm1 As New rmdb
        ddtable.ValueMember = "tblid"
        ddtable.DisplayMember = "TBLNAME"

        ddtable.DataSource = SqlHelper.ExecuteDataset(rm1.getConnection, CommandType.Text, "Select * FROM VW_LOCTBLS WHERE LOCCODE=@loccode AND COMPANYCODE=@companycode", TextParam("@loccode", mainfrm.loccode), TextParam("@companycode", mainfrm.companycode)).Tables(0)

    End Sub
    ''' <summary>
    ''' Restricts the table list to the single table of the kot being edited.
    ''' </summary>
    Private Sub FILLTABLE_IN_EDIT(ByVal tblid As String)
        Dim rm1 As New rmdb
        ddtable.ValueMember = "tblid"
        ddtable.DisplayMember = "TBLNAME"

        ddtable.DataSource = SqlHelper.ExecuteDataset(rm1.getConnection, CommandType.Text, "Select * FROM VW_LOCTBLS WHERE tblid=@tblid", TextParam("@tblid", tblid)).Tables(0)

    End Sub
    Private Sub ddtable_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddtable.SelectedIndexChanged

    End Sub
    Private Sub fillhistory(ByVal tblid As String)
        Dim rm As New rmdb
        Dim i As Object
        ' Counts rows for the table with flowcode of at least '1' and flag '0'. If there are any,
        ' the grid gets every vw_tblstatus row of the table grouped per kot and product, with
        ' summed quantity and amount. With none, the panel keeps its current visibility.
        i = SqlHelper.ExecuteScalar(rm.getConnection, CommandType.Text, "Select count(*) from  vw_tblstatus where tblid=@tblid and flowcode >='" & 1 & "' and flag='0'", TextParam("@tblid", tblid))
        If i >= 1 Then
            dg2.DataSource = SqlHelper.ExecuteDataset(rm.getConnection, CommandType.Text, "Select kotno,productcode,Productname,sum(qty) as QTY, sum(amount) as [AMOUNT] from vw_tblstatus where tblid=@tblid group by productcode,productname,kotno order by productname,kotno", TextParam("@tblid", tblid)).Tables(0)
            pnlhistory.Visible = True
        Else

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Locks in the table choice, enables adding lines and loads the history for that table.
        Button1.Enabled = True
        Button2.Enabled = False
        ddtable.Enabled = False

        fillhistory(ddtable.SelectedValue)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Timer3 and Timer4 each overwrite the history panel's caption, so their intervals decide
        ' which text shows.
        pnlhistory.Text = "Item(s) already ordered and Waiting for Billing.."
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        pnlhistory.Text = "::::::::::::::::"
    End Sub
    Private Sub kot_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        pb.Width = Me.Width
    End Sub
    Private Shared Function TextParam(ByVal name As String, ByVal value As Object) As SqlParameter
        If value Is Nothing Then
            Return New SqlParameter(name, "")
        End If
        Return New SqlParameter(name, CStr(value))
    End Function
End Class
