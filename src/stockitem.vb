' Windows form for adding and editing stock item master records. On load it fills the category
' dropdown with active categories and disables the update button. The find button opens a lookup
' dialog, and the key picked there goes to beginedit, which loads that item, stores the key in
' itemcode and switches the form from save to update mode. Save and update both run validatefrm
' first, then send a parameterized insert or update through SqlHelper, writing flag '0' for active
' and '1' for inactive.
Imports System.Data.SqlClient
Imports System.Text
Public Class stockitem
    ''' <summary>
    ''' Key of the item being edited, set by beginedit and used as the WHERE key in updatefrm; it
    ''' stays Nothing until an item is loaded.
    ''' </summary>
    Dim itemcode As String
    ''' <summary>
    ''' Every check runs even after an earlier one fails, so several message boxes can appear in a
    ''' row; the result is False if any check fails.
    ''' </summary>
    Private Function validatefrm() As Boolean
        Dim ret As Boolean = True
        If txtitemname.Text = "" Then
            MsgBox("Item Name can't be empty")
            ret = False
        End If
        If txtmininvlevel.Text = "" Then
            MsgBox("You must mention minimum inventory Level")
            ret = False
        End If

        If txtuom.Text = "" Then
            MsgBox("You must enter Unit of Measurement")
            ret = False
        End If
        ' Input passes only when ExtractNumbers returns the text unchanged; an empty field also
        ' fails the earlier check, so it gets two messages.
        If txtmininvlevel.Text = "" Or ExtractNumbers(txtmininvlevel.Text) <> txtmininvlevel.Text Then
            MsgBox("Minimum Inventory Level should be Numeric !")
            ret = False
        End If
        Return ret
    End Function
    Private Sub FILLCATEGORY()
        Dim obj As New rmdb()
        ' The sid of the chosen row becomes SelectedValue, which save and update write into
        ' itemcategory.
        dditemcategory.ValueMember = "sid"
        dditemcategory.DisplayMember = "categoryname"

        ' Only categories with flag '0' are listed, the same value this form writes for an active
        ' item.
        dditemcategory.DataSource = SqlHelper.ExecuteDataset(obj.getConnection, CommandType.Text, "Select * from tblcategorymst where flag='0'").Tables(0)
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub stockitem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        FILLCATEGORY()
        ' No item is loaded yet, so update stays off until beginedit runs.
        Button4.Enabled = False

    End Sub
    Private Sub savefrm()
        If validatefrm() = True Then

            Dim str As New StringBuilder()
            str.Append("insert into tblstockitemmst (itemname,flag,mininvlevel,uom,itemcategory)")

            str.Append(" values ( ")
            str.Append("@itemname,")
            ' The flag is written as a literal, not a parameter: the active radio gives '0' and
            ' anything else gives '1'.
            If rbactive.Checked Then
                str.Append("'0',")
            Else
                str.Append("'1',")
            End If
            str.Append("@mininvlevel,")
            str.Append("@uom,")
            str.Append("@itemcategory)")
            Dim obj As New rmdb()
            Dim saved As Integer
            saved = SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.Text, str.ToString, _
                New SqlParameter("@itemname", txtitemname.Text), _
                New SqlParameter("@mininvlevel", txtmininvlevel.Text), _
                New SqlParameter("@uom", txtuom.Text), _
                New SqlParameter("@itemcategory", Convert.ToString(dditemcategory.SelectedValue)))

            MsgBox("Record Saved Successfully!")

        End If
    End Sub
    Private Sub updatefrm()
        If validatefrm() = True Then

            Dim str As New StringBuilder()
            str.Append("update tblstockitemmst ")
            str.Append("set itemname=@itemname,")
            If rbactive.Checked Then
                str.Append("Flag='0',")
            Else
                str.Append("Flag='1',")
            End If
            str.Append("Mininvlevel=@mininvlevel,")
            str.Append("uom=@uom,")
            ' itemcode must already be set by beginedit, and only the row with that key is
            ' changed.
            str.Append("itemcategory=@itemcategory where itemcode=@itemcode")

            Dim obj As New rmdb()
            Dim saved As Integer
            saved = SqlHelper.ExecuteNonQuery(obj.getConnection, CommandType.Text, str.ToString, _
                New SqlParameter("@itemname", txtitemname.Text), _
                New SqlParameter("@mininvlevel", txtmininvlevel.Text), _
                New SqlParameter("@uom", txtuom.Text), _
                New SqlParameter("@itemcategory", Convert.ToString(dditemcategory.SelectedValue)), _
                New SqlParameter("@itemcode", Convert.ToString(itemcode)))

            MsgBox("Record Saved Successfully!")

        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        savefrm()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim findstockitem As New findstockitem
        findstockitem.ShowDialog()
        ' An empty SelKey means the dialog closed without a selection, so nothing is loaded.
        If (findstockitem.SelKey <> "") Then
            beginedit(findstockitem.SelKey)
        End If

    End Sub
    Sub beginedit(ByVal selkey As String)

        Button4.Enabled = True
        Button3.Enabled = False
        itemcode = selkey
        Dim objscr As New rmdb
        ' The view is used because it supplies categoryname, which is needed to select the
        ' dropdown entry.
        Dim obj As SqlDataReader = SqlHelper.ExecuteReader(objscr.getConnection, CommandType.Text, "select * from vw_stockitems where itemcode=@itemcode", _
            New SqlParameter("@itemcode", Convert.ToString(selkey)))
        If obj.Read Then
            txtitemname.Text = obj.Item("itemname")
            txtmininvlevel.Text = obj.Item("mininvlevel")
            txtuom.Text = obj.Item("uom")
            ' This selects the category by its displayed name, not by sid.
            dditemcategory.Text = obj.Item("categoryname")

            ' '0' maps to the active radio, and any other value selects inactive.
            If obj.Item("flag") = "0" Then
                rbactive.Checked = True
            Else
                rbactive.Checked = False
                rbinactive.Checked = True
            End If


        End If
        ' If no row matched, the fields keep whatever values they already had.
        obj.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Goes back to insert mode while keeping the field values and itemcode, so a loaded item
        ' can be saved as a new record.
        Button3.Enabled = True
        Button4.Enabled = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        updatefrm()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Frm_categorymst.ShowDialog()
    End Sub
End Class
