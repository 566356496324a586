''' <summary>
''' Shows a message until its OK button closes the form.
''' </summary>
Public Class Mymessage
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Me.Close()
    End Sub
End Class
