Imports System.Data.SqlClient
Public Class fndorders
    ''' <summary>
    ''' The order number picked; "" when the form was closed without picking one.
    ''' </summary>
    Public SelKey As String

    ''' <summary>
    ''' Open orders of the company and location held on mainfrm, matched on customer name or order
    ''' number.
    ''' </summary>
    Private Sub filldg()
        dg.DataSource = SqlHelper.ExecuteDataset((New rmdb).getConnection, CommandType.Text, "Select OrderNo,Orderdt,CustomerName,Addressline1,Addressline2,Addressline3,Billed from vw_orders where companycode=@companycode and loccode=@loccode and Flag=0 and (CustomerName like @find or OrderNo like @find) order by OrderNo desc", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@find", "%" & txtfind.Text & "%")).Tables(0)
    End Sub

    ''' <summary>
    ''' frmorder shows the default instance again and again, so each show starts with no pick and
    ''' a fresh list. As an MDI child (the Challan entries) the button shows the delivery challan.
    ''' </summary>
    Private Sub fndorders_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        SelKey = ""
        If Not Me.Modal Then btnselect.Text = "Challan"
        filldg()
    End Sub

    Private Sub txtfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfind.TextChanged
        filldg()
    End Sub

    Private Sub selectorder()
        If dg.CurrentRow Is Nothing Then Exit Sub
        SelKey = CStr(dg.CurrentRow.Cells("OrderNo").Value)
        If Me.Modal Then
            Me.Close()
        Else
            Dim f As New frmchallan
            f.challanno = SelKey
            f.Show()
        End If
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        selectorder()
    End Sub

    Private Sub dg_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellDoubleClick
        selectorder()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
