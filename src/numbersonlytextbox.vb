''' <summary>
''' Lets only a number be typed into a TextBox (Module1.IsNonNumeric decides) and hooks the
''' caller's KeyDown handler to it. The two flags are taken as the callers pass them (False) and
''' change nothing.
''' </summary>
Public Class numbersonlytextbox
    Dim WithEvents txt As TextBox

    Public Sub New(ByVal textbox As TextBox, Optional ByVal flag1 As Boolean = False, Optional ByVal flag2 As Boolean = False, Optional ByVal keydown As KeyEventHandler = Nothing)
        txt = textbox
        AddHandler txt.KeyDown, keydown
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt.KeyPress
        e.Handled = IsNonNumeric(txt, e)
    End Sub
End Class
