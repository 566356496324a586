Public Class GnMsgok
    ''' <summary>
    ''' The text to show; callers set it before Show or ShowDialog.
    ''' </summary>
    Public status As String

    ''' <summary>
    ''' The default instance is shown again and again, so the label is refreshed on every show.
    ''' </summary>
    Private Sub GnMsgok_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        lblstatus.Text = status
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Me.Close()
    End Sub
End Class
