''' <summary>
''' Button1 writes QUICKPRINT "0" under section KOT of init.ini in the current working directory
''' through Clsini, shows that directory, then reads the key back into TextBox1.
''' </summary>
Public Class Swreg

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim ini As New Clsini(Environment.CurrentDirectory & "\init.ini")
        MsgBox(Environment.CurrentDirectory)
        ini.WriteString("KOT", "QUICKPRINT", "0")
        Dim st As String
        st = ini.GetString("KOT", "QUICKPRINT", "0")
        TextBox1.Text = st

    End Sub

End Class
