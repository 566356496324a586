' On load, binds every row of vw_sssr's view vw_ssr to the ssr1 report and displays it in the crv
' viewer.
Imports System.Data.OleDb
Public Class frm_sssr

    Private Sub frm_sssr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dao As New rmdb
        ssr1.SetDataSource(dao.fillgrid("Select *  from vw_ssr"))
        With crv
            .ReportSource = ssr1
            .Refresh()
        End With
    End Sub

End Class
