Imports System.Data.SqlClient
Public Class login
    ''' <summary>
    ''' Accepts an active (Flag 0) TBLUSERMST row whose USERNAME matches and whose PWDSALT (the
    ''' salted hash that newuser stores) matches the password, fills the session fields of the
    ''' default mainfrm from it and closes with DialogResult OK.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        If txtusername.Text = "" Or txtpassword.Text = "" Then
            MsgBox("Please enter User Name and Password")
            Exit Sub
        End If
        Dim dt As DataTable = SqlHelper.ExecuteDataset((New rmdb).getConnection, CommandType.Text, "Select USERID,USERNAME,companycode,loccode,USERPOWER,PWDSALT from TBLUSERMST where USERNAME=@username and Flag=0", New SqlParameter("@username", txtusername.Text)).Tables(0)
        If dt.Rows.Count < 1 OrElse Not PasswordMatches(txtpassword.Text, dt.Rows(0)("PWDSALT").ToString()) Then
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
