''' <summary>
''' Product lookup dialog: the grid dg is filled from VW_product on load and refiltered by name as
''' the user types. Entering a cell stores that row's second column in Selproduct, and F10 returns
''' OK so the caller can read Selproduct.
''' </summary>
Public Class fndproduct
    ''' <summary>
    ''' Set only in dg_CellEnter, so it keeps the last focused row's value even after the grid is
    ''' refiltered.
    ''' </summary>
    Public Selproduct As String
    Private Sub fndproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then Me.DialogResult = DialogResult.OK : Me.Hide() ' Mono enables the other forms again only when a dialog closes, not when it hides
    End Sub

    Private Sub FNDPRODUCT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PB1 is kept as wide as the form here and on every resize.
        Me.PB1.Width = Me.Width
        Dim rm As New rmdb
        dg.DataSource = rm.Findcustomer("Select * from VW_product Order by ProductName").Tables(0)
    End Sub

    Private Sub FNDPRODUCT_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.PB1.Width = Me.Width
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        Dim RM As New rmdb
        ' Single quotes are removed before building the LIKE pattern, so typing O'Neil searches
        ' for '%ONeil%'.
        dg.DataSource = RM.Findcustomer("Select * from VW_product where productname like '%" & txtproductname.Text.ToString.Replace("'", "") & "%'").Tables(0)
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        Dim ridx As Integer = dg.CurrentRow.Index
        ' Column index 1 is the view's second column.
        Selproduct = CStr(dg.Item(1, ridx).Value)
    End Sub


End Class
