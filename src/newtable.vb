''' <summary>
''' Opened only from fndkot's Button2_Click, which no button is wired to; it keeps the K.O.T
''' number it is given and holds nothing else yet.
''' </summary>
Public Class newtable
    Public kotno As String
End Class
