Imports System.Data.SqlClient
Public Class frmviewBills
    ''' <summary>
    ''' Billed invoices not cancelled (Flag 0) of the company and location held on mainfrm.
    ''' </summary>
    Private Sub filldg()
        dg.DataSource = SqlHelper.ExecuteDataset((New rmdb).getConnection, CommandType.Text, "Select BillNo,Billdt,CustomerName,tblname,GrandTotal from vw_invoicelist where companycode=@companycode and loccode=@loccode and Flag=0 and (CustomerName like @find or BillNo like @find) order by BillNo desc", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@find", "%" & txtfind.Text & "%")).Tables(0)
    End Sub

    Private Sub frmviewBills_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
    End Sub

    Private Sub txtfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfind.TextChanged
        filldg()
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        If dg.CurrentRow Is Nothing Then Exit Sub
        Dim db As New rmdb
        db.printBill(CStr(dg.CurrentRow.Cells("BillNo").Value))
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
