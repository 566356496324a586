''' <summary>
''' Shows the current location's tables from vw_tablebooking, marks each one occupied or vacant, and
''' opens dialogs for the selected table. filldg binds the grid, writes the link captions into cells
''' 4 to 6, then calls highlight, which colours cell 2 from the count in cell 3. dg_CellEnter stores
''' the current row's columns 0 and 1 in tblno and tblname1. dg_CellContentClick passes these to the
''' kot, filterkot or tablewiseitems dialog, depending on the clicked column. After a dialog closes,
''' the grid is reloaded so any changes appear.
''' </summary>
Public Class Frmtablebooking

    Public Sub filldg()
        Dim d As New rmdb
        ' Single quotes in loccode are doubled so they cannot end the SQL string literal. Rows
        ' with the highest amt come first, and ties are sorted by table name.
        dg.DataSource = d.fillgrid("Select *  from vw_tablebooking where  loccode='" & Replace(mainfrm.loccode, "'", "''") & "' order by amt desc,tblname asc")
        dg.AutoGenerateColumns = False
        For Each row As DataGridViewRow In dg.Rows ' Mono does not show a link column's Text (UseColumnTextForLinkValue): the cells hold it
            ' Rebinding the data source replaces every row, so these captions must be written
            ' again after each load.
            row.Cells(4).Value = Column1.Text : row.Cells(5).Value = kotlist.Text : row.Cells(6).Value = vwitems.Text
        Next
        highlight()
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
    Private Sub highlight()
        Try
            For Each row As DataGridViewRow In dg.Rows
                ' Cell 3 holds a count, so a value of 2 marks the table occupied and 0 marks it
                ' vacant.
                If row.Cells(3).Value >= 1 Then
                    row.Cells(2).Style.BackColor = Color.DarkRed
                    row.Cells(2).Style.ForeColor = Color.White
                    row.Cells(2).Value = "<< O C C U P I E D >>"
                Else
                    row.Cells(2).Style.BackColor = Color.GreenYellow
                    row.Cells(2).Value = "VACANT"
                    row.Cells(2).Style.ForeColor = Color.White
                    ' On vacant rows the caption in column 5 is cleared.
                    row.Cells(5).Value = ""
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Frmtablebooking_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Panel2 is resized to the form's width here and again on every Resize.
        Panel2.Width = Me.Width


        dg.AutoGenerateColumns = False
        filldg()
    End Sub

    Private Sub dg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick

    End Sub
    Dim tblno As String
    Dim tblname1 As String
    Private Sub dg_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellValueChanged

    End Sub

    Private Sub dg_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.DataSourceChanged

    End Sub

    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        ' tblno stays Nothing until dg_CellEnter first runs, and VB treats Nothing as equal to "",
        ' so clicking before any cell has been entered shows this message.
        If tblno = "" Then
            MsgBox("You must  Select at Least one Table !")
        Else

            ' Column 4 opens kot, column 5 opens filterkot and column 6 opens tablewiseitems.
            ' Clicks in any other column do nothing.
            If e.ColumnIndex = "4" Then
                Dim e1 As kot
                e1 = New kot
                e1.tblid1 = tblno
                e1.WindowState = FormWindowState.Maximized
                e1.ShowDialog()
                ' The dialog is modal, so this reload runs only after it closes and picks up the
                ' dialog's changes.
                filldg()
                highlight()

            ElseIf e.ColumnIndex = "5" Then
                Dim e1 As filterkot
                e1 = New filterkot
                e1.tblid = tblno
                e1.WindowState = FormWindowState.Maximized
                e1.ShowDialog()
                filldg()
                highlight()
            ElseIf e.ColumnIndex = "6" Then
                Dim e1 As tablewiseitems
                e1 = New tablewiseitems
                e1.tblid = tblno
                e1.tblname1 = tblname1
                e1.WindowState = FormWindowState.Maximized
                e1.ShowDialog()
                filldg()
                highlight()
            End If
        End If
    End Sub

    Private Sub Frmtablebooking_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Panel2.Width = Me.Width
    End Sub

    Private Sub dg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.Click
        highlight()
    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        ' The table is read from the current row, not from e.RowIndex.
        tblno = dg.Item(0, dg.CurrentRow.Index).Value
        tblname1 = dg.Item(1, dg.CurrentRow.Index).Value
    End Sub
    Dim i As Integer
    Private Sub dg_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellLeave
        i = dg.CurrentRow.Index
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Reapplies the occupied and vacant styling on every timer tick.
        highlight()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rty As New swaptable_new
        rty.ShowDialog()
        ' Reloads the grid after the swap dialog closes so moved tables show their new state.
        filldg()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Starts inv.bat from the application's startup folder.
        System.Diagnostics.Process.Start(Application.StartupPath & "\inv.bat")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sd As New frminvoicelist
        sd.ShowDialog()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
