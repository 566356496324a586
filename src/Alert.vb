Imports System.Data.SqlClient
Public Class Alert
    ''' <summary>
    ''' Set by mainfrm's poll on every tick while the call is unread.
    ''' </summary>
    Public PhoneNumber As String

    ''' <summary>
    ''' Fills the number and the caller's customer name when the alert appears; later ticks only
    ''' call Show again, which leaves the shown number as it is.
    ''' </summary>
    Private Sub Alert_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        lblphone.Text = PhoneNumber
        Dim caller As New rm
        caller.PhoneNumber1 = lblphone.Text
        Dim db As New rmdb
        If db.CheckCustomer(caller) Then
            Dim cmd As SqlCommand = db.CustomerDetails(caller)
            cmd.Connection.Open()
            lblcustomer.Text = cmd.ExecuteScalar.ToString
            cmd.Connection.Close()
        Else
            lblcustomer.Text = "New Customer"
        End If
    End Sub

    ''' <summary>
    ''' Marks the shown number's calls read, so the poll stops raising them, and closes.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        SqlHelper.ExecuteNonQuery((New rmdb).getConnection, CommandType.Text, "update tblphlog set isRead=1 where PhoneNumber=@ph and isRead=0", New SqlParameter("@ph", lblphone.Text))
        Me.Close()
    End Sub
End Class
