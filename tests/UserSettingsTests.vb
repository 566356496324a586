''' <summary>User Management (newuser) and Common settings (comsettings) from mainfrm's menus.</summary>
Public Class UserSettingsTests
    <Fact>
    Public Sub UserManagerCreatesListsAndUpdatesAUserWhoCanLogIn()
        ' Ticks keep the name new, since the database keeps its rows between runs.
        Dim name As String = "u" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Main.UserManagerToolStripMenuItem.PerformClick()
                  Dim f = Child(Of newuser)()
                  ' The code's refusals, in the order it checks them.
                  f.Button1.PerformClick()
                  f.txtusername.Text = name
                  f.Button1.PerformClick()
                  f.txtpwd1.Text = "pw1"
                  f.Button1.PerformClick()
                  f.txtpwd2.Text = "pw9"
                  f.Button1.PerformClick()
                  ' The passwords now match, so the existing name "admin" is the only remaining
                  ' refusal.
                  f.txtusername.Text = "admin"
                  f.txtpwd2.Text = "pw1"
                  f.Button1.PerformClick()
                  ' The first two messages appear before the first click, while mainfrm opens, so
                  ' they are left out of this check.
                  Assert.Equal({"You must enter username to continue ", "You must Enter password to continue ",
                                " You must Enter confirm  Password to continue ", "Confirm Password doesnt match with given Password ",
                                "User Already Exists , Please select a Different user Name "}, Messages.Skip(2))
                  f.txtusername.Text = name
                  ' With a fresh name every check passes and the user is inserted.
                  f.Button1.PerformClick()
                  Assert.Equal("Record Saved Successfully !", Messages.Last())
                  Dim r = Query("select USERID, USERNAME, USERPOWER, Flag, PWDSALT, loccode from TBLUSERMST").Select("USERNAME='" & name & "'").Single()
                  ' A new user gets power 100, flag 0 and the session's location 1.
                  Assert.Equal({"100", "0", "1"}, {r("USERPOWER").ToString(), r("Flag").ToString(), r("loccode").ToString()})
                  ' The password is kept salted and hashed, never as typed.
                  Assert.DoesNotContain("pw1", r("PWDSALT").ToString())
                  ' The stored value still verifies against the typed password.
                  Assert.True(PasswordMatches("pw1", r("PWDSALT").ToString()))
                  ' The location's users are listed; Modify loads one for the update.
                  Dim row As DataGridViewRow = f.dg.Rows.Cast(Of DataGridViewRow).Single(Function(x) CStr(x.Cells("UserName").Value) = name)
                  ' ClickLink needs the cell to have text; clicking the link in the user's row
                  ' loads that user into the form.
                  ClickLink(f.dg, row.Index, f.sl.Index)
                  Assert.Equal(name, f.txtusername.Text)
                  ' In modify mode the name is locked, Update is enabled, and the radio buttons
                  ' show the stored values.
                  Assert.True(f.txtusername.ReadOnly AndAlso f.Button2.Enabled AndAlso f.rb1.Checked AndAlso f.rba.Checked)
                  ' Choosing rb2 is what makes the login below report power 200.
                  f.rb2.Checked = True
                  f.txtpwd1.Text = "pw2"
                  f.txtpwd2.Text = "pw2"
                  f.Button2.PerformClick()
                  Assert.Equal("Record Updated Successfully !", Messages.Last())
                  Dim pwdsalt As String = Query("select USERNAME, PWDSALT from TBLUSERMST").Select("USERNAME='" & name & "'").Single()("PWDSALT").ToString()
                  Assert.DoesNotContain("pw2", pwdsalt)
                  ' The form is ready for a new user again.
                  Assert.True(f.Button1.Enabled AndAlso Not f.txtusername.ReadOnly)
                  ' The user logs in with the new password and power.
                  Main.username = Nothing
                  ' The login reads the updated row from the database, not from the form.
                  Dim login = Open(New login)
                  login.txtusername.Text = name
                  login.txtpassword.Text = "pw2"
                  login.btnok.PerformClick()
                  Assert.Equal(name, Main.username)
                  Assert.Equal("200", Main.userpower)
                  ' A standard user gets the code's refusal.
                  Main.userpower = "100"
                  Main.UserManagerToolStripMenuItem.PerformClick()
                  Assert.Equal("You dont have sufficient privilages to access this Module, Please contact Super user", Messages.Last())
              End Sub)
    End Sub

    <Fact>
    Public Sub CommonSettingsSaveToInitIniAndShowAgain()
        ' Clsini is given the backslash path while the file calls use the slash path; the Finally
        ' restores whichever content existed before.
        Dim path As String = Environment.CurrentDirectory & "\init.ini"
        Dim file As String = Environment.CurrentDirectory & "/init.ini"
        ' Null means there was no file, so the cleanup deletes it instead of restoring it.
        Dim kept As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        Try
            RunUi(Sub()
                      Open(Main)
                      Main.CommonSettingsToolStripMenuItem.PerformClick()
                      Dim f = Application.OpenForms.OfType(Of comsettings)().Last()
                      f.chkkot.Checked = True
                      f.DDKOTCOPIES.Text = "2"
                      ' Each tab has its own save button, KOT first, then bill, then SMS on the
                      ' second tab, and each save adds its own message.
                      f.Button1.PerformClick()
                      f.CHKBILL.Checked = True
                      f.DDBILLLCOPIES.Text = "3"
                      f.Button2.PerformClick()
                      f.TabControl1.SelectedTab = f.TabPage2
                      f.chk_foc_sms.Checked = True
                      f.Button3.PerformClick()
                      Assert.Equal({"Applied", "Applied", "Setting(s) Applied Sucessfully"}, Messages.Skip(2))
                      Dim ini As New Clsini(path)
                      ' A checked box is saved as "1" and the copies as chosen.
                      Assert.Equal({"1", "2", "1", "3", "1"}, {ini.GetString("KOT", "QUICKPRINT", ""), ini.GetString("KOT", "COPIES", ""),
                                   ini.GetString("BILL", "QUICKPRINT", ""), ini.GetString("BILL", "COPIES", ""), ini.GetString("SMS", "FOC", "")})
                      f.Close()
                      Main.CommonSettingsToolStripMenuItem.PerformClick()
                      ' Reopening the form reads the ini file back into the controls.
                      f = Application.OpenForms.OfType(Of comsettings)().Last()
                      Assert.True(f.chkkot.Checked AndAlso f.CHKBILL.Checked AndAlso f.chk_foc_sms.Checked)
                      Assert.Equal({"2", "3"}, {f.DDKOTCOPIES.Text, f.DDBILLLCOPIES.Text})
                      ' Turning KOT quick print off saves its copies as 0.
                      f.chkkot.Checked = False
                      f.Button1.PerformClick()
                      Assert.Equal({"0", "0"}, {ini.GetString("KOT", "QUICKPRINT", ""), ini.GetString("KOT", "COPIES", "")})
                  End Sub)
        Finally
            ' Restores the earlier settings so later runs and the program see them unchanged.
            If kept Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, kept)
        End Try
    End Sub
End Class
