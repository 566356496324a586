Imports System.Data.SqlClient
''' <summary>
''' The quantity and amount billed of each product by this company and location from fromdt
''' through todt, shown through the productwiseSales report.
''' </summary>
Public Class frmproductwiseSales

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rp As New rmdb
        productwiseSales1.SetDataSource(SqlHelper.ExecuteDataset(rp.getConnection, CommandType.Text, "Select ProductName, sum(Qty) as Qty, sum(amount) as Amount from vw_productwiseSales where companycode=@companycode and loccode=@loccode and billdt >= @fromdt and billdt < @todt group by Productcode, ProductName order by ProductName", New SqlParameter("@companycode", mainfrm.companycode), New SqlParameter("@loccode", mainfrm.loccode), New SqlParameter("@fromdt", fromdt.Value.Date), New SqlParameter("@todt", todt.Value.Date.AddDays(1))).Tables(0))
        ' The viewer is pointed at the report again so it shows the rows just set.
        With crv
            .ReportSource = productwiseSales1
            .Refresh()
        End With
    End Sub
End Class
