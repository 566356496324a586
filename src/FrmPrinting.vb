Public Class FrmPrinting
    ''' <summary>
    ''' rmdb shows this form modally after starting the print script and nothing else closes it,
    ''' so it closes itself when Timer1 (2 seconds) first ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
End Class
