Imports System.Data.SqlClient
Public Class login
    ''' <summary>
    ''' Accepts an active (Flag 0) TBLUSERMST row whose USERNAME and PWDSALT (the password as
    ''' newuser stores it) match, fills the session fields of the default mainfrm from it and
    ''' closes with DialogResult OK.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        If txtusername.Text = "" Or txtpassword.Text = "" Then
            MsgBox("Please enter User Name and Password")
            Exit Sub
        End If
        Dim dt As DataTable = SqlHelper.ExecuteDataset((New rmdb).getConnection, CommandType.Text, "Select USERID,USERNAME,companycode,loccode,USERPOWER from TBLUSERMST where USERNAME=@username and PWDSALT=@pwd and Flag=0", New SqlParameter("@username", txtusername.Text), New SqlParameter("@pwd", txtpassword.Text)).Tables(0)
        If dt.Rows.Count < 1 Then
            MsgBox("Invalid User Name or Password")
            Exit Sub
        End If
        mainfrm.companycode = CStr(dt.Rows(0)("companycode"))
        mainfrm.loccode = CStr(dt.Rows(0)("loccode"))
        mainfrm.userid = CLng(dt.Rows(0)("USERID"))
        mainfrm.username = CStr(dt.Rows(0)("USERNAME"))
        mainfrm.userpower = CStr(dt.Rows(0)("USERPOWER"))
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
