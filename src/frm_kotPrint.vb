' On load, shows in crv the kotprint1 report bound to the vw_kotprint rows matching kotno, so
' kotno must be set before the form loads.
Imports System.Data.OleDb
Public Class frm_kotPrint
    Public kotno As String

    Private Sub fillreport()
        Dim dao As New rmdb
        ' Doubling single quotes keeps kotno inside the SQL string literal.
        kotprint1.SetDataSource(dao.fillgrid("Select * from vw_kotprint where kotno='" & Replace(kotno, "'", "''") & "'"))
        With crv
            .ReportSource = kotprint1
            .Refresh()
        End With
    End Sub

    Private Sub frm_kotPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillreport()
    End Sub
End Class
