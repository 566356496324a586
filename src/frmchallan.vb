Imports System.Data.SqlClient
Public Class frmchallan
    ''' <summary>
    ''' The order number whose delivery challan is shown; set before the form is shown.
    ''' </summary>
    Public challanno As String

    Private Sub frmchallan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dao As New rmdb
        challan1.SetDataSource(SqlHelper.ExecuteDataset(dao.getConnection, CommandType.Text, "Select * from vw_billprinting where OrderNo=@orderno", New SqlParameter("@orderno", challanno & "")).Tables(0))
        With crv
            .ReportSource = challan1
            .Refresh()
        End With
    End Sub
End Class
