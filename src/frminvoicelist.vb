Imports System.Data.SqlClient
Public Class frminvoicelist
    ''' <summary>
    ''' Invoices not cancelled (Flag 0) of the company and location held on mainfrm, matched on
    ''' customer name or bill number.
    ''' </summary>
    Private Sub filldg()
        ' Each keystroke in txtfind reruns this query. Empty text gives "%%", which matches every
        ' invoice, and any % or _ typed in txtfind acts as a LIKE wildcard rather than a literal
        ' character.
        dg.DataSource = SqlHelper.ExecuteDataset((New rmdb).getConnection, CommandType.Text, "Select BillNo,Billdt,OrderNo,CustomerName,tblname,GrandTotal from vw_invoicelist where companycode=@companycode and loccode=@loccode and Flag=0 and (CustomerName like @find or BillNo like @find) order by BillNo desc", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@find", "%" & txtfind.Text & "%")).Tables(0)
    End Sub

    Private Sub frminvoicelist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
    End Sub

    Private Sub txtfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfind.TextChanged
        filldg()
    End Sub

    ''' <summary>
    ''' Does nothing when no row is selected, and otherwise prints the selected row's bill number.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        If dg.CurrentRow Is Nothing Then Exit Sub
        Dim db As New rmdb
        db.printBill(CStr(dg.CurrentRow.Cells("BillNo").Value))
    End Sub

    ''' <summary>
    ''' Only confirmed cancels reach cancelinvoice, which gets the bill number in product.seed and
    ''' the logged-in user in rm.userid. The list is then reloaded so it shows the result.
    ''' frmviewBills hides this button, so the re-print list never cancels.
    ''' </summary>
    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        If dg.CurrentRow Is Nothing Then Exit Sub
        Dim billno As String = CStr(dg.CurrentRow.Cells("BillNo").Value)
        If MsgBox("Are you sure you want to cancel the Invoice " & billno, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim db As New rmdb
            Dim p As New product
            Dim r As New rm
            p.seed = billno
            r.userid = mainfrm.userid
            db.cancelinvoice(p, r)
            filldg()
        End If
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
