' Lists stock items from vw_STOCKITEMS in grid dg and records the focused row's second column in
' SelKey. Key presses and click handlers act on that key. After a Yes/No confirmation, SelKey is
' used to delete an order or generate an invoice through rmdb. On success the form closes, opens
' fndorders inside mainfrm and reports through GnMsgok. On failure it reports the exception
' message and stays open.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Public Class findstockitem
    ''' <summary>
    ''' Empty until a grid cell is entered, and deleteorder and generateinvoice do nothing while it
    ''' is empty.
    ''' </summary>
    Public SelKey As String
    Private Sub filldg()
        Dim dbref As New rmdb
        ' Only rows with FLAG '0' are shown, and column indexes follow the select order, so
        ' ITEMCODE is 0, ITEMNAME is 1 and UOM is 2.
        dg.DataSource = dbref.fillgrid("select ITEMCODE,ITEMNAME,UOM  from vw_STOCKITEMS where FLAG='0'")

    End Sub

    ''' <summary>
    ''' Each key is tested on its own, so F10 closes the form, F12 generates an invoice and F4
    ''' deletes an order.
    ''' </summary>
    Private Sub fndkot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then Me.Close()
        If e.KeyCode = Keys.F12 Then generateinvoice()
        If e.KeyCode = Keys.F4 Then deleteorder()
    End Sub

    Private Sub fndkot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
    End Sub

    Private Sub fndkot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps hdr as wide as the form whenever the form is resized.
        hdr.Width = Me.Width
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        Dim rowindex As Integer
        ' Reads the index from CurrentRow rather than from e, then takes column index 1 of that
        ' row.
        rowindex = dg.CurrentRow.Index
        SelKey = CStr(dg.Item(1, rowindex).Value)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips Label1's visibility, so it blinks at Timer1's interval.
        If Label1.Visible = True Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generateinvoice()
    End Sub

    Private Sub btndelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        deleteorder()
    End Sub

    Private Sub deleteorder()
        If Not SelKey = "" Then
            Dim ans = MsgBox("Are you sure you want to delete the Order " + SelKey, MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.Yes Then
                Dim dbref As New rmdb
                Dim Prod As New product
                ' The key goes to rmdb as the product's seed value.
                Prod.seed = CLng(SelKey)
                Try
                    dbref.deleteorder(Prod)
                    GnMsgok.status = "Order deleted sucessfully"
                    ' The form closes before fndorders opens, and GnMsgok is shown modally only
                    ' after the new list is visible.
                    Me.Close()
                    Dim ff As New fndorders
                    ff.MdiParent = mainfrm
                    ff.Show()
                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Delete operation Failed  ,Error" + ex.Message
                    GnMsgok.ShowDialog()
                End Try
            End If
        End If
    End Sub
    Private Sub generateinvoice()
        If Not SelKey = "" Then
            Dim ans = MsgBox("Are you sure you want to Generate Invoice for  the Order " + SelKey, MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.Yes Then
                Dim dbref As New rmdb
                Dim Prod As New product

                ' The invoice is keyed by the order's refdocno, not SelKey itself. This lookup and
                ' its conversion run inside the Try, so a key that is no order's number fails there
                ' and shows the error message.
                Try
                    Prod.seed = Long.Parse(CStr(SqlHelper.ExecuteScalar(dbref.getConnection, CommandType.Text, "Select refdocno from tblordermst where orderno=@orderno", New SqlParameter("@orderno", SelKey))))
                    dbref.GenerateInvoice(Prod)
                    GnMsgok.status = "Invoice Generated Sucessfully!"
                    Me.Close()
                    Dim ff As New fndorders
                    ff.MdiParent = mainfrm
                    ff.Show()
                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Invoice Generation failed   ,Error" + ex.Message
                    GnMsgok.ShowDialog()
                End Try
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' frmchallan receives SelKey unchecked, so an empty key is passed as it is.
        frmchallan.challanno = SelKey
        frmchallan.Show()
    End Sub
End Class
