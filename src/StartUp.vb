Module StartUp
    ''' <summary>
    ''' Without a valid licence file only Registration runs; with one, the login opens mainfrm.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Dim clic As New chklic
        If Not clic.valdatelic(clic.read_licId, clic.readlic_file) Then
            Application.Run(New Registration)
            Exit Sub
        End If
        Dim frm As New login
        If frm.ShowDialog() = DialogResult.OK Then
            Application.Run(mainfrm)
        End If
    End Sub
End Module
