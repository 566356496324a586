Public Class StartTests
    <Fact>
    Public Sub LoginFillsTheSessionAndOpensMainfrm()
        RunUi(Sub()
                  Main.username = Nothing
                  Dim frm = Open(New login)
                  frm.txtusername.Text = "admin"
                  frm.txtpassword.Text = "admin"
                  frm.btnok.PerformClick()
                  Assert.Equal(DialogResult.OK, frm.DialogResult)
                  Assert.Equal("admin", Main.username)
                  Assert.Equal("200", Main.userpower)
                  Assert.Equal("1", Main.loccode)
                  Open(Main)
                  Assert.Contains("Welcome admin", Messages)
              End Sub)
    End Sub
End Class
