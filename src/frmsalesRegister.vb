Imports System.Data.SqlClient
''' <summary>
''' The bills of this company and location from fromdt through todt, one row per bill.
''' </summary>
Public Class frmsalesRegister

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rp As New rmdb
        Dim dt As DataTable
        ' vw_salesReport has one row per bill line; distinct keeps one row per bill. Cancelled
        ' bills (Flag 1) are left out.
        dt = SqlHelper.ExecuteDataset(rp.getConnection, CommandType.Text, "Select distinct BillNo, Billdt, CustomerName, PaymodeName, GrandTotal from vw_salesReport where companycode=@companycode and loccode=@loccode and flag='0' and billdt >= @fromdt and billdt < @todt order by BillNo", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@fromdt", fromdt.Value.Date), New SqlParameter("@todt", todt.Value.Date.AddDays(1))).Tables(0)
        dg.DataSource = dt
        lbltotal.Text = "Bills : " & dt.Rows.Count & "   Total : " & dt.Compute("Sum(GrandTotal)", "").ToString
    End Sub
End Class
