' Stand-in for the GNCONTROLS library: the header strip placed at the top of three forms, drawn
' with the background image the form gives it.
Namespace GNCONTROLS

    Public Class GnHeader
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace
