''' <summary>
''' Opened only from mainfrm's TableStatusToolStripMenuItem_Click, which no menu item is wired to;
''' it holds nothing yet.
''' </summary>
Public Class tablestatus

End Class
