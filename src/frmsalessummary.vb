Imports System.Data.SqlClient
''' <summary>
''' The billed sales of this company and location from fromdt through todt, one row per day.
''' </summary>
Public Class frmsalessummary

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rp As New rmdb
        Dim dt As DataTable
        ' vw_salesReport has one row per bill line, so each bill is taken once before the day
        ' totals; cancelled bills (Flag 1) are left out.
        dt = SqlHelper.ExecuteDataset(rp.getConnection, CommandType.Text, "Select cast(billdt as date) as BillDate, count(*) as Bills, sum(GrandTotal) as Amount from (Select distinct BillNo, Billdt, GrandTotal from vw_salesReport where companycode=@companycode and loccode=@loccode and flag='0' and billdt >= @fromdt and billdt < @todt) b group by cast(billdt as date) order by cast(billdt as date)", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@fromdt", fromdt.Value.Date), New SqlParameter("@todt", todt.Value.Date.AddDays(1))).Tables(0)
        dg.DataSource = dt
        lbltotal.Text = "Total : " & dt.Compute("Sum(Amount)", "").ToString
    End Sub
End Class
