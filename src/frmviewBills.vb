''' <summary>
''' Invoice Re-Print: the invoice list of frminvoicelist, for printing a bill again; no cancelling.
''' </summary>
Public Class frmviewBills
    Inherits frminvoicelist

    Private Sub frmviewBills_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Invoice Re-Print"
        btncancel.Visible = False
    End Sub
End Class
