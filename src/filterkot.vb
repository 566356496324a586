' Shows the kitchen order tickets (KOTs) still flagged 0 for the current company, location and
' table in a grid, and acts on the ticket the user selects. Loading or refreshing fills the grid
' and sets which buttons are enabled. Entering a cell stores the selection in SelKey, which the
' print, delete, order-delete and invoice actions all read. The order-delete and invoice actions
' close this form and open the orders list. Deleting a single ticket instead refreshes the grid in
' place.
Imports System.Data.SqlClient
Public Class filterkot
    ''' <summary>
    ''' Holds the value from column index 1 of the row the user last entered. It is cleared when the
    ''' grid comes back empty.
    ''' </summary>
    Public SelKey As String
    ''' <summary>
    ''' Must be set by the caller before the form loads, because the first grid fill filters tickets
    ''' by it.
    ''' </summary>
    Public tblid As String
    Private Sub filldg()
        Dim db As New rmdb
        ' Each value is inserted as a SQL literal with its single quotes doubled, so a quote in a
        ' code or table id stays inside the string.
        dg.DataSource = db.fillgrid("select  KOTNo,kotdt as KOTDT ,tblname [TABLE] from vw_kotnumbers where companycode='" & Replace(mainfrm.companycode, "'", "''") & "' and loccode='" & Replace(mainfrm.loccode, "'", "''") & "' AND FLAG='0' and kotno in (select kotno from tblkotmst where tblid='" & Replace(tblid, "'", "''") & "') order by kotno desc")

        If dg.Rows.Count >= 1 Then
            btndelete.Enabled = True
            Button1.Enabled = True
            btndelete.Enabled = True

            Label1.Visible = True
        Else
            ' With no rows there is nothing to act on, so the selection is cleared and the action
            ' buttons are disabled.
            SelKey = ""
            btndelete.Enabled = False
            Button1.Enabled = False
            btndelete.Enabled = False

            Label1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' F12 generates the invoice and F4 deletes the whole order. F10 does nothing.
    ''' </summary>
    Private Sub fndkot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
        End If

        If e.KeyCode = Keys.F12 Then
            generateinvoice()
        End If
        If e.KeyCode = Keys.F4 Then
            deleteorder()
        End If
    End Sub

    Private Sub fndkot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
    End Sub

    Private Sub fndkot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        hdr.Width = Me.Width
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        ' Column 1 is taken by position, so changing the column order of the query in filldg
        ' changes what SelKey holds.
        Dim i As Integer = dg.CurrentRow.Index
        SelKey = dg.Item(1, i).Value
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips Label1's visibility, making it blink.
        If Label1.Visible = True Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        deleteorder()
    End Sub
    Private Sub deleteorder()
        ' An empty SelKey makes this a no-op, so a key press on an empty grid does nothing.
        If SelKey <> "" Then
            Dim ch = MsgBox("Are you sure you want to delete the Order " + SelKey, vbYesNo)
            If ch = vbYes Then
                Dim db As New rmdb
                Dim em As New product
                em.seed = SelKey
                Try
                    db.deleteorder(em)
                    GnMsgok.status = "Order deleted sucessfully"
                    ' On success the form closes first, then the orders list opens as a child of
                    ' mainfrm, and only then is the message shown modally. On failure the form
                    ' stays open.
                    Me.Close()
                    Dim fk As New fndorders
                    fk.MdiParent = mainfrm
                    fk.Show()
                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Delete operation Failed  ,Error" + ex.Message
                    GnMsgok.ShowDialog()
                    Exit Sub
                End Try

            End If
        End If
    End Sub
    Private Sub generateinvoice()
        If SelKey <> "" Then
            Dim ch = MsgBox("Are you sure you want to Generate Invoice for  the Order " + SelKey, vbYesNo)
            If ch = vbYes Then
                Dim db As New rmdb
                Dim em As New product
                Try
                    ' The invoice is keyed by the refdocno stored against this order number, not by
                    ' the ticket number itself. A ticket number that is no order's number fails here.
                    em.seed = Long.Parse(CStr(SqlHelper.ExecuteScalar(db.getConnection(), CommandType.Text, "Select refdocno from tblordermst where orderno='" + Replace(SelKey, "'", "''") + "'")))
                    ' The same close, open-list and message sequence as deleteorder follows a
                    ' successful call.
                    db.GenerateInvoice(em)
                    GnMsgok.status = "Invoice Generated Sucessfully!"
                    Me.Close()
                    Dim fk As New fndorders
                    fk.MdiParent = mainfrm
                    fk.Show()
                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Invoice Generation failed   ,Error" + ex.Message
                    GnMsgok.ShowDialog()
                    Exit Sub
                End Try
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frm_kotPrint.kotno = SelKey
        frm_kotPrint.Show()
    End Sub

    ''' <summary>
    ''' Prints the selected ticket directly through rmdb.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim db As New rmdb
        db.printkot(SelKey)
    End Sub

    Private Sub btndelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        ' Unlike deleteorder, SelKey is not checked here. The button is disabled whenever filldg
        ' finds no rows.
        Dim ch = MsgBox("Are your sure you want to delete this K.O.T ?", vbYesNo)
        If ch = vbYes Then
            Dim db As New rmdb
            Dim em As New product
            em.seed = SelKey
            Try
                db.deletekot(em)
                ' The grid is refilled, so the form stays open. If the last ticket is gone, filldg
                ' clears SelKey and disables the buttons.
                filldg()
            Catch ex As Exception
                GnMsgok.status = "Delete Operation Failed : Error" + ex.Message
                GnMsgok.ShowDialog()
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
