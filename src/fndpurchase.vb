''' <summary>
''' Shows the current month's purchase orders with FLAG '0' for the company and location held in
''' mainfrm. Entering a grid cell stores that row's key in SelKey, which the delete and challan
''' actions then use. F4 or btndelete deletes the selected order through sp_deletepo after a Yes/No
''' prompt, then reloads the grid. Button1 opens frmchallan for the same key, and F10 or Button5
''' closes the form.
''' </summary>
Public Class fndpurchase
    ''' <summary>
    ''' Holds the value in column index 2 of the last row entered, so actions always apply to that
    ''' row.
    ''' </summary>
    Public SelKey As String
    Private Sub filldg()
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        Dim dbb As New rmdb
        ' Single quotes are doubled so the company and location codes stay inside their SQL
        ' literals. The month test compares only month numbers, so orders from that month in any
        ' year match.
        dg.DataSource = dbb.fillgrid("select  * from vw_purchaseorders where companycode='" & Replace(mainfrm.companycode, "'", "''") & "' and loccode='" & Replace(mainfrm.loccode, "'", "''") & "' AND FLAG='0' and month(docdt)=month(getdate())")
    End Sub

    Private Sub fndkot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
            Me.Close()
        End If
        If e.KeyCode = Keys.F12 Then
            generateinvoice()
        End If
        If e.KeyCode = Keys.F4 Then
            deleteorder()
        End If
    End Sub

    Private Sub fndkot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turning this off means only the columns defined in the designer are shown when filldg
        ' binds the view.
        dg.AutoGenerateColumns = False
        filldg()
    End Sub

    Private Sub fndkot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        hdr.Width = Me.Width
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        Dim selrow As Integer = dg.CurrentRow.Index
        SelKey = dg.Item(2, selrow).Value
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips Label1's visibility, so the label blinks at the timer's interval.
        If Label1.Visible = True Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generateinvoice()
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        deleteorder()
    End Sub

    Private Sub deleteorder()
        Dim option1 As Object
        option1 = MsgBox("Are you sure you want to Delete P.O Receipt '" & SelKey & "'", MsgBoxStyle.YesNo)
        ' The stored procedure runs only after a Yes answer, with SelKey and the user id passed as
        ' parameters.
        If option1 = vbYes Then
            Dim arp(4) As System.Data.SqlClient.SqlParameter
            Dim dbb As New rmdb
            arp(1) = New System.Data.SqlClient.SqlParameter("@purchaseid", SelKey)
            arp(2) = New System.Data.SqlClient.SqlParameter("@userid", mainfrm.userid)
            SqlHelper.ExecuteNonQuery(dbb.getConnection, Data.CommandType.StoredProcedure, "sp_deletepo", arp)
            ' Reloads the grid so it reflects what sp_deletepo changed.
            filldg()
        End If
    End Sub
    Private Sub generateinvoice()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' challanno is set before Show so that frmchallan has the selected key when it opens.
        frmchallan.challanno = SelKey
        frmchallan.Show()
    End Sub
End Class
