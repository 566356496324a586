Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub LoginFillsTheSessionAndOpensMainfrm()
        RunUi(Sub()
                  ' Cleared so that the asserts below show the login click, not RunUi's preset
                  ' session, filled the user name.
                  Main.username = Nothing
                  Dim frm = Open(New login)
                  frm.txtusername.Text = "admin"
                  frm.txtpassword.Text = "admin"
                  frm.btnok.PerformClick()
                  Assert.Equal(DialogResult.OK, frm.DialogResult)
                  Assert.Equal("admin", Main.username)
                  ' The login copies the seeded super user's power and location code into
                  ' mainfrm's shared session fields.
                  Assert.Equal("200", Main.userpower)
                  Assert.Equal("1", Main.loccode)
                  Open(Main)
                  ' The greeting dialog mainfrm opens is answered by RunUi's timer, which also
                  ' records its text in Messages.
                  Assert.Contains("Welcome admin", Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub LoginRefusesAnEmptyFieldAWrongPasswordAndAnInactiveUser()
        ' Ticks keep the name new on every run, since the database keeps its rows between runs.
        Dim inactive As String = "off" & DateTime.Now.Ticks
        ' The password is stored salted the same way the login checks it, so the third attempt
        ' below can be refused only by the user's inactive state.
        Call New rmsDataSet1TableAdapters.TBLUSERMSTTableAdapter().Insert(inactive, 1, 1, 1, 100, SaltPassword("pw"))
        RunUi(Sub()
                  Main.username = Nothing
                  Dim frm = Open(New login)
                  ' All three attempts reuse one form, so each refusal must leave it open and
                  ' without an OK result.
                  For Each attempt In {({"admin", ""}), ({"admin", "wrong"}), ({inactive, "pw"})}
                      frm.txtusername.Text = attempt(0)
                      frm.txtpassword.Text = attempt(1)
                      frm.btnok.PerformClick()
                      Assert.NotEqual(DialogResult.OK, frm.DialogResult)
                  Next
                  ' A wrong password and an inactive user share one message, so the text does not
                  ' tell which check refused.
                  Assert.Equal({"Please enter User Name and Password", "Invalid User Name or Password", "Invalid User Name or Password"}, Messages)
                  Assert.Null(Main.username)
              End Sub)
    End Sub

    <Fact>
    Public Sub LicenceCheckRefusesNoFileAndAWrongFile()
        Dim clic As New chklic
        Dim crypter As New Crypter
        ' The same input must always encrypt to the same text, and a different second argument to
        ' a different text.
        Assert.Equal(crypter.EncryptString128Bit("id", "one"), crypter.EncryptString128Bit("id", "one"))
        Assert.NotEqual(crypter.EncryptString128Bit("id", "one"), crypter.EncryptString128Bit("id", "two"))
        File.Delete("cherry.lic")
        ' With no licence file present, validation must fail.
        Assert.False(clic.valdatelic(clic.read_licId, clic.readlic_file))

        Dim wrong As String = Path.GetTempFileName()
        File.WriteAllText(wrong, "not a licence")
        RunUi(Sub()
                  Dim frm = Open(New Registration)
                  ' The registration form shows the same id value that chklic reads.
                  Assert.Equal(clic.read_licIdvalue(), frm.txtlic.Text)
                  frm.txtfile.Text = wrong
                  frm.Button3.PerformClick()
                  ' The bad file yields exactly one message.
                  Assert.StartsWith("Invalid Licencing Information", Messages.Single())
              End Sub)
        ' The rejected file must not have been accepted as a licence.
        Assert.False(clic.valdatelic(clic.read_licId, clic.readlic_file))
        File.Delete("cherry.lic")
    End Sub

    <Fact>
    Public Sub MainfrmPollRaisesAlertForAnUnreadCallUntilItIsRead()
        ' The number starts with 9 and is unique per run, so the alert can be matched to this
        ' call; for example, ticks ending in 123456789 give "9123456789".
        Dim number As String = "9" & (DateTime.Now.Ticks Mod 1000000000L)
        Dim calls As New rmsDataSet1TableAdapters.tblphlogTableAdapter
        ' The poll raises only numbers above 1, so a first call that is read already comes before.
        calls.Insert("0", 1, Now, 1)
        ' The second argument 0 leaves this call unread, so the poll should raise it.
        calls.Insert(number, 0, Now, 1)
        Assert.Single(calls.GetData().Select("PhoneNumber = '" & number & "' and Sno > 0"))
        RunUi(Sub()
                  Open(Main)
                  ' WaitFor pumps messages for up to a second so mainfrm's timer can poll and show
                  ' the alert.
                  Dim alert As Alert = WaitFor(Of Alert)()
                  Assert.Equal(number, alert.lblphone.Text)
                  ' No customer matches a number made fresh for this run.
                  Assert.Equal("New Customer", alert.lblcustomer.Text)
                  alert.btnok.PerformClick()
                  ' After OK the call counts as read, and the monitor's result falls back to 1,
                  ' which the poll does not raise.
                  Assert.Equal(1L, New rmdb().MonitorPhCalls())
                  Assert.Null(WaitFor(Of Alert)())
              End Sub)
    End Sub

    ''' <summary>Lets mainfrm's timer tick for a while; the shown form of the type, if any.</summary>
    Private Function WaitFor(Of T As Form)() As T
        ' A null result means no visible form of the type appeared within one second.
        Dim until As Date = Now.AddSeconds(1)
        Do While Now < until
            Application.DoEvents()
            ' Only visible forms count, so an alert that was hidden but is still in OpenForms is
            ' not returned.
            Dim shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
            If shown IsNot Nothing Then Return shown
        Loop
        Return Nothing
    End Function
End Class
