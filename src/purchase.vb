''' <summary>
''' Windows form for entering, loading and updating purchase orders against a vendor. Item lines are
''' built from the stock-item combo and the qty, rate and amount boxes and added to the grid dg, and
''' fillamount sums the grid's amount column into lblamount. Timer1 keeps lblbalance as that total
''' minus the paid amount, and both save buttons read that balance. Button3 writes a new order
''' header through rmdb.savepurchaseorder, then makes one sp_savepurchasedtls call per grid row with
''' the returned key. Button6 picks an existing order, editpurchaseorder loads it and stores its id
''' in PURCHASE_ID, and Button4 needs that id to update the header and rows in edit mode.
''' </summary>
Public Class purchase
    ''' <summary>
    ''' Set only by editpurchaseorder and read only by Button4_Click, so an update needs an order
    ''' loaded first; until then it stays Nothing.
    ''' </summary>
    Dim PURCHASE_ID As String

    Private Sub fillstockitems()
        Dim obj As New rmdb

        ' ValueMember is set before DataSource, so SelectedValue is already the itemcode when
        ' binding raises SelectedIndexChanged and filluom runs.
        ddstockitem.ValueMember = "itemcode".ToString
        ddstockitem.DisplayMember = "itemname".ToString
        ddstockitem.DataSource = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select itemcode,itemname  from vw_stockitems where flag='0'").Tables(0)
    End Sub

    Private Sub purchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoSize = False ' Mono applies AutoSize to a maximized form and grows it without end; .NET keeps a maximized form's size
        fillstockitems()
        fillvendor()

        ' Column order is fixed: addrow fills cells 0 to 5 by position, fillamount reads cell 5,
        ' and the save loops read cells 0, 2, 3, 4 and 5.
        dg.Columns.Add("Itemcode", "Itemcode")
        dg.Columns.Add("itemname", "Itemname")
        dg.Columns.Add("Qty", "Qty")
        dg.Columns.Add("UOM", "UOM")
        dg.Columns.Add("Rate", "Rate")
        dg.Columns.Add("Amount", "Amount")
        dg.ReadOnly = True
        dg.AllowUserToAddRows = False ' Mono shows the new-row line of a ReadOnly grid, and the save loops would send it
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    Private Sub fillvendor()
        Dim obj As New rmdb
        ddvendor.ValueMember = "vendorid".ToString
        ddvendor.DisplayMember = "vendorname".ToString
        ddvendor.DataSource = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select vendorid,vendorname from tblvendormst where flag='0'").Tables(0)
    End Sub

    Private Sub ddvendor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddvendor.GotFocus
        ' Reloads the vendor list each time the combo gets focus, so vendors added through the
        ' Button1 dialog appear without reopening the form.
        fillvendor()

    End Sub

    Private Sub ddvendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddvendor.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only empty boxes are rejected here; the KeyPress handlers filter what can be typed into
        ' them.
        If txtqty.Text = "" Then
            MsgBox("You must enter Qty to continue", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If txtrate.Text = "" Then
            MsgBox("You must Enter rate to continue ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        addrow()

    End Sub

    Private Sub addrow()

        ' Six slots (0 to 5), one per grid column in the order added in purchase_Load.
        Dim row(5) As Object

        row(0) = ddstockitem.SelectedValue
        row(1) = ddstockitem.Text
        row(2) = txtqty.Text
        row(3) = txtuom.Text
        row(4) = txtrate.Text
        ' The amount is taken as calc_amount last wrote it, not recomputed here.
        row(5) = txtamount.Text

        dg.Rows.Add(row)
        fillamount()

    End Sub

    Private Sub fillamount()

        ' Late binding converts each cell to a number before adding it to the Long total, so the
        ' sum is whole. With rows of 36 and 50, lblamount ends as 86.
        Dim amt As Long
        For Each row As DataGridViewRow In dg.Rows
            Dim index As Integer = row.Index
            amt = amt + dg.Rows(index).Cells(5).Value()
            ' Set inside the loop, so with no rows left the label keeps its previous value.
            lblamount.Text = amt
        Next

    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dg.RowsRemoved
        ' Also fires when editpurchaseorder clears the grid, so the total is recomputed from the
        ' remaining rows.
        fillamount()
    End Sub

    Private Function filluom(ByVal itemcode As String) As String

        Try

            Dim uom As String

            Dim ord As New rmdb

            ' Parameterised lookup of the unit for one item code; the scalar result is returned as
            ' the UOM text.
            uom = SqlHelper.ExecuteScalar(ord.getConnection, CommandType.Text, "Select uom from vw_stockitems where itemcode=@itemcode", New SqlClient.SqlParameter("@itemcode", itemcode))
            ' If the query throws, the Catch swallows it and the function ends without a Return,
            ' giving Nothing, so txtuom is cleared.
            Return uom
        Catch

        End Try


    End Function

    Private Sub ddstockitem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddstockitem.SelectedIndexChanged
        txtuom.Text = filluom(ddstockitem.SelectedValue)
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        ' The key is dropped when IsNonNumeric returns True.
        e.Handled = IsNonNumeric(sender, e)

    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

        ' Called on every edit of qty or rate, so the amount box follows both fields as they are
        ' typed.
        calc_amount()
    End Sub

    Private Sub txtrate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtrate.KeyPress
        e.Handled = IsNonNumeric(sender, e)

    End Sub

    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        calc_amount()


    End Sub

    Private Sub calc_amount()

        Try
            If txtrate.Text <> "" Then
                If txtqty.Text <> "" Then
                    ' Both strings are converted to numbers by late binding: rate 12 and qty 3
                    ' give 36. Any conversion error is swallowed and the old amount stays in
                    ' txtamount.
                    txtamount.Text = txtrate.Text * txtqty.Text
                End If
            End If
        Catch

        End Try

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpaid.KeyPress
        e.Handled = IsNonNumeric(sender, e)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpaid.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs on each tick, so lblbalance follows lblamount and txtpaid without an explicit call.
        ' Amount 86 and paid 100 give a balance of -14.
        Dim payment As Long
        If txtpaid.Text = "" Then
            payment = 0
        Else
            ' Assigning the text to a Long converts it; an empty box is taken as zero.
            payment = txtpaid.Text
        End If
        lblbalance.Text = lblamount.Text - payment

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim vndmst As New vendormst
        vndmst.ShowDialog()
    End Sub

    Private Sub save()

        Dim obj As New rmdb


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim fnd As New fndpurchase
        fnd.ShowDialog()
        editpurchaseorder(fnd.SelKey)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' An empty paid box is written as 0 so the subtractions below have a number.
        If txtpaid.Text = "" Then
            txtpaid.Text = 0
        End If

        Dim due, advance As Long
        Dim flag As Boolean = False

        due = lblamount.Text - txtpaid.Text
        ' due and advance are opposite signs of the same difference: amount 100 and paid 60 give
        ' due 40 and advance -40.
        advance = txtpaid.Text - lblamount.Text


        ' Balance of 1 or more asks to confirm money owed; a negative balance asks to confirm an
        ' advance. Either No leaves flag False and nothing is saved.
        If lblbalance.Text >= 1 Then
            Dim p As Object = MsgBox("Are you sure Rs. '" & due & "' is due in this vendor's account !", MsgBoxStyle.YesNo)
            If p = MsgBoxResult.Yes Then
                flag = True
            Else
                flag = False
            End If
        End If
        If lblbalance.Text < 0 Then
            Dim p As Object = MsgBox("Are you sure Rs. '" & advance & "' has been given  in advance in this vendor's account !", MsgBoxStyle.YesNo)
            If p = MsgBoxResult.Yes Then
                flag = True
            Else
                flag = False
            End If

        End If

        ' A fully paid order (advance exactly 0) saves with no prompt.
        If advance = 0 Then flag = True

        dtppurchasedt.CustomFormat = "MM/dd/yyyy"
        If flag = True Then

            Dim obj As New rmdb
            ' Month, day and year joined by hyphens without zero padding, so the server must read
            ' it as month-first.
            Dim purchasedt As String = dtppurchasedt.Value.Month & "-" & dtppurchasedt.Value.Day & "-" & dtppurchasedt.Value.Year
            Dim pk As Object = obj.savepurchaseorder(purchasedt, mainfrm.loccode, mainfrm.companycode, ddvendor.SelectedValue, mainfrm.userid, txtremark.Text, txtpaid.Text, lblbalance.Text, lblamount.Text)
            ' Detail rows are sent one call per grid row, each tied to the key pk returned by the
            ' header insert.
            For Each row As DataGridViewRow In dg.Rows
                Dim index As Object = row.Index
                ' Fourteen slots, of which only 1 to 5 and 9 to 11 are filled; the rest stay
                ' Nothing.
                Dim itemp(13) As SqlClient.SqlParameter
                itemp(1) = New SqlClient.SqlParameter("@itemcode", dg.Rows(index).Cells(0).Value)
                itemp(2) = New SqlClient.SqlParameter("@qty", dg.Rows(index).Cells(2).Value)
                itemp(3) = New SqlClient.SqlParameter("@rate", dg.Rows(index).Cells(4).Value)
                itemp(4) = New SqlClient.SqlParameter("@uom", dg.Rows(index).Cells(3).Value)
                itemp(5) = New SqlClient.SqlParameter("@amount", dg.Rows(index).Cells(5).Value)
                itemp(9) = New SqlClient.SqlParameter("@purchaseid", pk)
                itemp(10) = New SqlClient.SqlParameter("@companycode", mainfrm.companycode)
                itemp(11) = New SqlClient.SqlParameter("@loccode", mainfrm.loccode)
                SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.StoredProcedure, "sp_savepurchasedtls", itemp)
            Next

            ' After saving, a fresh blank purchase form is opened as an MDI child for the next
            ' entry; this one stays open.
            Dim pur As New purchase
            pur.MdiParent = mainfrm
            pur.Show()
            GnMsgok.status = "Purchase Order saved  Sucessfully!"
            GnMsgok.ShowDialog()


        End If

    End Sub

    Private Sub purchase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps pb as wide as the form.
        pb.Width = Me.Width
    End Sub

    Private Sub editpurchaseorder(ByVal purchaseid As String)
        PURCHASE_ID = purchaseid
        Dim ds As DataSet
        Dim dr As SqlClient.SqlDataReader
        Dim obj As New rmdb
        ' Header fields come from the first row of the result, so the id must match at least one
        ' order.
        ds = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select * from  vw_purchaseorders where purchaseid=@purchaseid", New SqlClient.SqlParameter("@purchaseid", purchaseid))

        ' The vendor is set by display text, so the combo selects the item whose name matches.
        ddvendor.Text = ds.Tables(0).Rows(0).Item("vendorname")
        dtppurchasedt.Value = CDate(CStr(ds.Tables(0).Rows(0).Item("purchasedt")))
        txtremark.Text = ds.Tables(0).Rows(0).Item("remark")
        lblamount.Text = ds.Tables(0).Rows(0).Item("amount")
        txtpaid.Text = ds.Tables(0).Rows(0).Item("paid")
        lblbalance.Text = ds.Tables(0).Rows(0).Item("balance")


        dr = SqlHelper.ExecuteReader(obj.getConnection, CommandType.Text, "select  * from vw_purchasedtls  where purchaseid=@purchaseid", New SqlClient.SqlParameter("@purchaseid", purchaseid))

        ' The grid is cleared before loading, and one array is reused for each row added.
        dg.Rows.Clear()
        Dim row(5) As Object
        While dr.Read
            row(0) = dr("itemcode")
            row(1) = dr("itemname")
            row(2) = dr("qty")
            row(3) = dr("uom")
            row(4) = dr("rate")
            row(5) = dr("amount")
            dg.Rows.Add(row)

        End While
        ' The reader is closed once all detail rows are in the grid.
        dr.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        If txtpaid.Text = "" Then
            txtpaid.Text = 0
        End If

        Dim due, advance As Long
        Dim flag As Boolean = False

        ' Same due, advance and confirmation rules as Button3_Click.
        due = lblamount.Text - txtpaid.Text
        advance = txtpaid.Text - lblamount.Text


        If lblbalance.Text >= 1 Then
            Dim p As Object = MsgBox("Are you sure Rs. '" & due & "' is due in this vendor's account !", MsgBoxStyle.YesNo)
            If p = MsgBoxResult.Yes Then
                flag = True
            Else
                flag = False
            End If
        End If
        If lblbalance.Text < 0 Then
            Dim p As Object = MsgBox("Are you sure Rs. '" & advance & "' has been given  in advance in this vendor's account !", MsgBoxStyle.YesNo)
            If p = MsgBoxResult.Yes Then
                flag = True
            Else
                flag = False
            End If

        End If

        If advance = 0 Then flag = True
        dtppurchasedt.CustomFormat = "MM/dd/yyyy"
        If flag = True Then

            Dim obj As New rmdb
            Dim purchasedt As String = dtppurchasedt.Value.Month & "-" & dtppurchasedt.Value.Day & "-" & dtppurchasedt.Value.Year
            ' Updates the order held in PURCHASE_ID instead of creating one; the detail rows are
            ' sent with that same id.
            Dim pk As Object = obj.savepurchaseorder_EDITMODE(PURCHASE_ID, purchasedt, mainfrm.loccode, mainfrm.companycode, ddvendor.SelectedValue, mainfrm.userid, txtremark.Text, txtpaid.Text, lblbalance.Text, lblamount.Text)
            For Each row As DataGridViewRow In dg.Rows
                Dim index As Object = row.Index
                ' Here slots 1 to 8 are filled and the rest stay Nothing.
                Dim itemp(13) As SqlClient.SqlParameter
                itemp(1) = New SqlClient.SqlParameter("@itemcode", dg.Rows(index).Cells(0).Value)
                itemp(2) = New SqlClient.SqlParameter("@qty", dg.Rows(index).Cells(2).Value)
                itemp(3) = New SqlClient.SqlParameter("@rate", dg.Rows(index).Cells(4).Value)
                itemp(4) = New SqlClient.SqlParameter("@uom", dg.Rows(index).Cells(3).Value)
                itemp(5) = New SqlClient.SqlParameter("@amount", dg.Rows(index).Cells(5).Value)
                itemp(6) = New SqlClient.SqlParameter("@purchaseid", PURCHASE_ID)
                itemp(7) = New SqlClient.SqlParameter("@companycode", mainfrm.companycode)
                itemp(8) = New SqlClient.SqlParameter("@loccode", mainfrm.loccode)
                SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.StoredProcedure, "sp_savepurchasedtls_EDITMODE", itemp)
            Next

            Dim pur As New purchase
            pur.MdiParent = mainfrm
            pur.Show()
            GnMsgok.status = "Purchase Order Updated Sucessfully!"
            GnMsgok.ShowDialog()


        End If
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Opens a blank purchase form as an MDI child without closing this one.
        Dim pur As New purchase
        pur.MdiParent = mainfrm
        pur.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

End Class
