Imports System.Data.SqlClient
''' <summary>
''' The items of the open K.O.Ts of table tblid, and the Bill button that bills them through frmorder.
''' </summary>
Public Class tablewiseitems
    Public tblid As String
    Public tblname1 As String

    Private Sub tablewiseitems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rp As New rmdb
        Dim dt As DataTable
        lbltable.Text = "Table : " & tblname1
        ' The same lines that frmorder takes into the bill: every line of the table's K.O.Ts.
        dt = SqlHelper.ExecuteDataset(rp.getConnection, CommandType.Text, "Select ProductName, sum(qty) as Qty, sum(amount) as Amount from vw_kotdtls where kotno in (select kotno from tblkotmst where tblid=@tblid) group by productcode, ProductName order by ProductName", New SqlParameter("@tblid", tblid)).Tables(0)
        dg.DataSource = dt
        lbltotal.Text = "Total : " & dt.Compute("Sum(Amount)", "").ToString
    End Sub

    ''' <summary>
    ''' With kotmerge set, frmorder's load copies the K.O.T lines of its tblid into the new order,
    ''' and saving the order removes the table's K.O.Ts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As New frmorder
        f.tblid = tblid
        f.kotmerge = True
        f.WindowState = FormWindowState.Maximized
        f.ShowDialog()
        Me.Close()
    End Sub
End Class
