''' <summary>
''' Loads and saves print and SMS options kept in an init.ini file. On load, the form reads the KOT
''' and BILL quick-print flags and copy counts, plus the SMS FOC flag, into its controls. Each of
''' the three buttons writes back only its own group. Every read and write opens a new Clsini on the
''' same path, so the form keeps no settings state of its own between calls.
''' </summary>
Public Class comsettings

    Private Sub comsettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CHECKSETTINGS()
    End Sub
    Private Sub CHECKSETTINGS()
        ' The file is resolved against the current working directory, which need not be the
        ' program's folder; a missing key reads as "0".
        Dim ini As New Clsini(Environment.CurrentDirectory & "\init.ini")
        Dim res As String
        res = ini.GetString("KOT", "QUICKPRINT", "0")
        If res = "1" Then
            chkkot.Checked = True
        Else
            chkkot.Checked = False
        End If
        res = ini.GetString("KOT", "COPIES", "0")
        ' A count below 1, such as the "0" saved when quick print is off, leaves the dropdown's
        ' existing text alone, while "3" sets it to "3".
        If CLng(res) >= 1 Then
            DDKOTCOPIES.Text = CLng(res)
        End If

        '***********************************************************************
        'Bill Chksettings code Bill
        '**********************************************************************

        res = ini.GetString("BILL", "QUICKPRINT", "0")
        If res = "1" Then
            CHKBILL.Checked = True
        Else
            CHKBILL.Checked = False
        End If
        res = ini.GetString("BILL", "COPIES", "0")
        If CLng(res) >= 1 Then
            DDBILLLCOPIES.Text = CLng(res)
        End If
        res = ini.GetString("SMS", "FOC", "0")
        ' Any count of 1 or more ticks the box, not only the "1" this form writes.
        If CLng(res) >= 1 Then
            chk_foc_sms.Checked = True
        Else
            chk_foc_sms.Checked = False
        End If
    End Sub
   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A blank dropdown is given 1 so an empty count is never saved.
        If DDKOTCOPIES.Text = "" Then
            DDKOTCOPIES.Text = 1
        End If
        Dim val As Integer
        If chkkot.Checked = True Then
            val = 1
        Else
            val = 0
        End If
        Dim ini As New Clsini(Environment.CurrentDirectory & "\init.ini")

        ini.WriteString("KOT", "QUICKPRINT", val)
        ' With quick print off, COPIES is stored as "0" whatever the dropdown shows.
        If val >= 1 Then
            ini.WriteString("KOT", "COPIES", DDKOTCOPIES.Text)
        Else
            ini.WriteString("KOT", "COPIES", "0")
        End If
        MsgBox("Applied")
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DDBILLLCOPIES.Text = "" Then
            DDBILLLCOPIES.Text = 1
        End If
        Dim val As Integer
        If CHKBILL.Checked = True Then
            val = 1
        Else
            val = 0
        End If
        Dim ini As New Clsini(Environment.CurrentDirectory & "\init.ini")

        ' Same steps as the KOT handler, touching only BILL keys.
        ini.WriteString("BILL", "QUICKPRINT", val)
        If val >= 1 Then
            ini.WriteString("BILL", "COPIES", DDBILLLCOPIES.Text)
        Else
            ini.WriteString("BILL", "COPIES", "0")
        End If
        MsgBox("Applied")
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim val As Integer
        If chk_foc_sms.Checked = True Then
            val = 1
        Else
            val = 0
        End If
        Dim ini As New Clsini(Environment.CurrentDirectory & "\init.ini")

        ' Only SMS/FOC is written; KOT and BILL keys stay as they are.
        If val >= 1 Then
            ini.WriteString("SMS", "FOC", "1")
        Else
            ini.WriteString("SMS", "FOC", "0")
        End If
        MsgBox("Setting(s) Applied Sucessfully")
    End Sub
End Class
