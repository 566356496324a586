''' <summary>
''' Loads d:\inv.txt into a rich text box when the form opens, and prints that text over as many
''' pages as it needs. printPos is shared by the print handler and the button, and holds the offset
''' where the next page's text starts.
''' </summary>
Public Class Billpreview_new1

    Private printPos As Integer = 0

    Private Sub Billpreview_new1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileOpen(1, "d:\inv.txt", OpenMode.Input)
        Dim str As String
        While Not EOF(1)
            str = LineInput(1)
            rtb1.Text = rtb1.Text + str + Chr(13) + Chr(10)
        End While
        FileClose(1)
    End Sub

    Private Sub pd_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' Print as much of the remaining text as fits on this page and continue on the next page.
        Dim remaining As String = rtb1.Text.Substring(printPos)
        Dim area As New System.Drawing.RectangleF(100, 100, e.MarginBounds.Right - 100, e.MarginBounds.Bottom - 100)
        Dim fmt As New System.Drawing.StringFormat()
        Dim chars As Integer = 0
        Dim lines As Integer = 0
        e.Graphics.MeasureString(remaining, rtb1.Font, area.Size, fmt, chars, lines)
        e.Graphics.DrawString(remaining, rtb1.Font, System.Drawing.Brushes.Black, area, fmt)
        printPos += chars
        ' A page that fits no characters ends the job, so a text that cannot be measured does not
        ' keep asking for more pages. printPos goes back to 0 for the next job.
        If chars > 0 AndAlso printPos < rtb1.Text.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            printPos = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        printPos = 0
        pd.Print()
    End Sub
End Class
