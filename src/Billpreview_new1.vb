Public Class Billpreview_new1

    Private Sub Billpreview_new1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileOpen(1, "d:\inv.txt", OpenMode.Input)
        Dim str As String
        While Not EOF(1)
            str = LineInput(1)
            ' LineInput strips the line ending, so CR LF is added back to keep the layout.
            rtb1.Text = rtb1.Text + str + Chr(13) + Chr(10)
        End While
        FileClose(1)
    End Sub

    Private Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' HasMorePages is never set, so only one page prints and text past its bottom edge is
        ' dropped.
        e.Graphics.DrawString(rtb1.Text, rtb1.Font, System.Drawing.Brushes.Black, 100, 100)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pd.Print()
    End Sub
End Class
