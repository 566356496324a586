' Lists the KOTs still flagged '0' for the company and location held on mainfrm, and lets the user
' print one, delete it, delete its order or generate its invoice. Moving through the grid copies
' the current row's index-1 cell into SelKey, and every action reads SelKey. filldg runs on load
' and after each KOT delete, and sets the buttons from whether any row came back. Deleting an
' order or generating an invoice, once confirmed, closes this form and opens fndorders before the
' result dialog shows.
Imports System.Data.SqlClient

Public Class fndkot
    Public SelKey As String


    Private Sub filldg()


        Dim rm As New rmdb

        ' The company and location codes are joined into the SQL text; the grid's columns come out
        ' in the order KOTNo, KOTDT, TABLE.
        dg.DataSource = rm.fillgrid("select  KOTNo,kotdt as KOTDT ,tblname [TABLE] from vw_kotnumbers where companycode='" & mainfrm.companycode & "' and loccode='" & mainfrm.loccode & "' AND FLAG='0'")


        ' With no rows, SelKey is emptied so deleteorder and generateinvoice fall through their
        ' guards, and the buttons that act on a selection are disabled.
        If dg.Rows.Count < 1 Then

            SelKey = ""
            btndelete.Enabled = False
            Button1.Enabled = False
            btndelete.Enabled = False
            Label1.Visible = False
        Else
            btndelete.Enabled = True
            Button1.Enabled = True
            btndelete.Enabled = True
            Label1.Visible = True

        End If

    End Sub

    Private Sub fndkot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' F10 is caught but nothing happens for it.
        If e.KeyCode = Keys.F10 Then

        End If

        If e.KeyCode = Keys.F12 Then
            generateinvoice()
        End If

        If e.KeyCode = Keys.F4 Then
            deleteorder()
        End If


    End Sub

    Private Sub fndkot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
    End Sub

    Private Sub fndkot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the header strip as wide as the form after every resize.
        hdr.Width = Me.Width
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick


    End Sub

    Private Sub dg_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellEnter
        Dim row As Integer = dg.CurrentRow.Index
        ' Column index 1 is the second column, KOTDT, in the select's order; the cell value is
        ' stored in the String field SelKey.
        SelKey = dg(1, row).Value

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips Label1, so while the timer runs the label blinks.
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

    End Sub



    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        deleteorder()

    End Sub

    Private Sub deleteorder()
        ' An empty SelKey, as left by an empty grid, makes this a no-op with no prompt.
        If SelKey <> "" Then
            Dim res As Object
            res = MsgBox("Are you sure you want to delete the Order " & SelKey, MsgBoxStyle.YesNo)
            If res = MsgBoxResult.Yes Then
                Dim rm As New rmdb
                Dim p As New product
                p.seed = SelKey
                Try
                    rm.deleteorder(p)
                    ' The status is set before the form closes so GnMsgok shows it once fndorders
                    ' is open; on failure this form stays open and only the error is shown.
                    GnMsgok.status = "Order deleted sucessfully"


                    Me.Close()
                    Dim frm3 As New fndorders
                    frm3.MdiParent = mainfrm
                    frm3.Show()

                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Delete operation Failed  ,Error" & ex.Message
                    GnMsgok.ShowDialog()
                    Exit Sub

                End Try


            End If
        End If

    End Sub

    Private Sub generateinvoice()
        If SelKey <> "" Then
            Dim res As Object
            res = MsgBox("Are you sure you want to Generate Invoice for  the Order " & SelKey, MsgBoxStyle.YesNo)
            If res = MsgBoxResult.Yes Then
                Dim rm As New rmdb
                Dim p As New product
                ' The order's refdocno, not the KOT number, is what goes to GenerateInvoice. This
                ' lookup runs inside the Try, so the failure message below covers it, a number that is
                ' no order's included, as well as the invoice call.
                Try
                    p.seed = Long.Parse(CStr(SqlHelper.ExecuteScalar(rm.getConnection, CommandType.Text, "Select refdocno from tblordermst where orderno=@orderno", New SqlParameter("@orderno", SelKey))))
                    rm.GenerateInvoice(p)
                    GnMsgok.status = "Invoice Generated Sucessfully!"
                    Me.Close()
                    Dim frm3 As New fndorders
                    frm3.MdiParent = mainfrm
                    frm3.Show()

                    GnMsgok.ShowDialog()
                Catch ex As Exception
                    GnMsgok.status = "Invoice Generation failed   ,Error" & ex.Message
                    GnMsgok.ShowDialog()
                    Exit Sub

                End Try


            End If
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 is disabled when the grid is empty, so from the button SelKey is whatever the
        ' last cell entered gave.
        frm_kotPrint.kotno = SelKey
        frm_kotPrint.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim kot As New newtable
        If SelKey <> "" Then
            kot.kotno = SelKey
            ' The dialog is modal, so this form closes only after newtable is dismissed.
            kot.ShowDialog()
            Me.Close()
        End If

    End Sub


    Private Sub btndelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click

        Dim rest As Object
        rest = MsgBox("Are your sure you want to delete this K.O.T ?", MsgBoxStyle.YesNo)
        ' No SelKey check here; btndelete is disabled by filldg when the grid has no rows.
        If rest = MsgBoxResult.Yes Then
            Dim rm As New rmdb
            Dim p As New product
            p.seed = SelKey
            Try
                rm.deletekot(p)
                ' Refilling the grid re-runs the empty check, so deleting the last KOT disables
                ' the buttons and clears SelKey.
                filldg()


            Catch ex As Exception
                GnMsgok.status = "Delete Operation Failed : Error" & ex.Message
                GnMsgok.ShowDialog()
                Exit Sub
            End Try

        End If
    End Sub
End Class
