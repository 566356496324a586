''' <summary>
''' Lets the user pick a customer from a grid filled from VW_customerDTL, always limited to
''' mainfrm's company and location codes. Load shows every customer in that scope, and typing in the
''' name box or the phone box runs the query again with a substring filter. Entering a cell copies
''' the second column of the current row into SelcustomerID. Pressing F10 sets DialogResult to OK
''' and hides the form, so the caller can then read that field.
''' </summary>
Public Class fndcustomer
    ''' <summary>
    ''' Holds the value from column index 1 of the row last entered. It stays Nothing until a cell
    ''' is entered.
    ''' </summary>
    Public SelcustomerID As String
    Private Sub FindCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each query creates a new rmdb and binds the first table of its result.
        dg.DataSource = (New rmdb).Findcustomer("Select * from VW_customerDTL where companycode='" & mainfrm.companycode & "' and loccode='" & mainfrm.loccode & "'").Tables(0)
    End Sub

    Private Sub dg_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick

    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        ' The row comes from CurrentRow, and the ID is taken by column position, so the view's
        ' column order decides what is stored.
        Dim i As Integer = dg.CurrentRow.Index
        SelcustomerID = dg.Item(1, i).Value
    End Sub

    Private Sub dg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.Click

    End Sub

    Private Sub dg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg.KeyDown
        If e.KeyCode = Keys.F10 Then
            Me.DialogResult = DialogResult.OK ' Mono enables the other forms again only when a dialog closes, not when it hides
            Me.Hide()
        End If
    End Sub

    Private Sub dg_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.RowEnter

    End Sub

    Private Sub dg_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles dg.Scroll

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcustomername.TextChanged
        ' Single quotes are removed from the typed text before it goes into the LIKE pattern, so
        ' "O'Neil" searches '%ONeil%'. An empty box matches every name in scope.
        dg.DataSource = (New rmdb).Findcustomer("Select * from VW_customerDTL where  companycode='" & mainfrm.companycode & "' and loccode='" & mainfrm.loccode & "' and customername like '%" & txtcustomername.Text.ToString.Replace("'", "") & "%'").Tables(0)
    End Sub

    Private Sub fndcustomer_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The same quote-stripped text is matched as a substring of Ph1, Ph2, Ph3 and Ph5, and a
        ' row is shown if any of them matches.
        dg.DataSource = (New rmdb).Findcustomer("Select * from VW_customerDTL where companycode='" & mainfrm.companycode & "' and loccode='" & mainfrm.loccode & "' and (Ph1 like '%" & TextBox2.Text.ToString.Replace("'", "") & "%' or Ph2 like '%" & TextBox2.Text.ToString.Replace("'", "") & "%' or Ph3 like '%" & TextBox2.Text.ToString.Replace("'", "") & "%' or Ph5 like '%" & TextBox2.Text.ToString.Replace("'", "") & "%')").Tables(0)
    End Sub
End Class
