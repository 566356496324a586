' Moves tblkotmst rows from one table to another. On load, ddfrom lists only tables in VW_LOCTBLS
' that still have tblkotmst rows with Flag '0'. ddto lists tables whose own flag is '0'. Both
' lists are limited to mainfrm's loccode and companycode. The button repoints those rows to the
' chosen table, then refills both lists.
Imports System.Data.SqlClient
Public Class swaptable_new
    Private Sub fill_from_tbl()
        Dim obj As New rmdb
        ddfrom.DataSource = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select * FROM VW_LOCTBLS WHERE LOCCODE=@loccode AND COMPANYCODE=@companycode and tblid in (select tblid from tblkotmst where Flag='0')", New SqlParameter("@loccode", CStr(mainfrm.loccode)), New SqlParameter("@companycode", CStr(mainfrm.companycode))).Tables(0)
        ddfrom.DisplayMember = "TBLNAME"
        ddfrom.ValueMember = "tblid"
    End Sub

    Private Sub fill_to_tbl()
        Dim obj As New rmdb
        ' Setting the members before DataSource, the reverse of fill_from_tbl, still makes the
        ' list show TBLNAME and return tblid.
        ddto.ValueMember = "tblid"
        ddto.DisplayMember = "TBLNAME"
        ddto.DataSource = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select * FROM VW_LOCTBLS WHERE flag='0' and LOCCODE=@loccode AND COMPANYCODE=@companycode", New SqlParameter("@loccode", CStr(mainfrm.loccode)), New SqlParameter("@companycode", CStr(mainfrm.companycode))).Tables(0)

    End Sub

    Private Sub swaptable_new_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_from_tbl()
        fill_to_tbl()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Try
            Dim obj As New rmdb
            ' Reassigns the tblkotmst rows of the source table that still have Flag '0', in one
            ' statement.
            SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.Text, "Update tblkotmst set tblid=@totbl where tblid=@fromtbl and Flag='0'", New SqlParameter("@totbl", CStr(ddto.SelectedValue)), New SqlParameter("@fromtbl", CStr(ddfrom.SelectedValue)))
            MsgBox("Swap Table Process Completed Successfully!")
            ' Unless both lists hold the same table, the source now has no Flag '0' rows, so the
            ' refill drops it from ddfrom.
            fill_from_tbl()
            fill_to_tbl()
        Catch ex As Exception
            MsgBox("Invalid Operation " & ex.Message)
        End Try

    End Sub
End Class
