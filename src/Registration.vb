''' <summary>
''' The form registers the application from a licence file. On load it shows a licence ID from
''' chklic in txtlic. Button1 opens the op dialog, and the chosen path lands in txtfile. Button3
''' then copies that file to cherry.lic in the working directory and asks chklic to validate it.
''' </summary>
Public Class Registration

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        op.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtfile.Text <> "" Then
            validatelic(txtfile.Text)
        Else
            MsgBox("Please select your  Licence File")
        End If
    End Sub

    Private Sub txtlic_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlic.TextChanged

    End Sub

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim clic As New chklic
        Me.txtlic.Text = clic.read_licIdvalue()
    End Sub
    Private Sub validatelic(ByVal src As String)
        ' File.Copy without the overwrite flag throws if cherry.lic already exists, so the old
        ' copy is deleted first. File.Delete does nothing when the file is absent.
        System.IO.File.Delete("cherry.lic")
        System.IO.File.Copy(txtfile.Text, "cherry.lic")
        Dim clic As New chklic
        ' On failure the form stays open so another file can be chosen. On success the form
        ' closes.
        If clic.valdatelic(clic.read_licId, clic.readlic_file) = False Then
            MsgBox("Invalid Licencing Information,Make sure that you have valid Licence information to avoid to be a victim of software counterfeiting : For more information Contact : +00-0000000000")
            Exit Sub
        Else
            MsgBox("Thank you For registering Cherry RMS,You May Restart the Application Now !")
            Me.Close()
        End If


    End Sub
  
    Private Sub op_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles op.FileOk
        txtfile.Text = op.FileName
    End Sub

End Class
