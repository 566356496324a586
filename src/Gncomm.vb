''' <summary>
''' Frmcustomer makes one when it loads; nothing else is asked of it.
''' </summary>
Public Class Gncomm
End Class
