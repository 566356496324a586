Imports System.Data.SqlClient

Public Class tblmngr

    Private Sub tblmngr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lookup lists load first so the Flag and loccode combo boxes can match the values of the
        ' bound rows.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TbllocmstTableAdapter.Fill(Me.Dslocmst.tbllocmst, mainfrm.loccode)
        Me.TblloctblmstTableAdapter.Fill(Me.Ds_tablconfig.tblloctblmst, mainfrm.loccode)
        ' ClearBeforeFill is True, so this refill replaces the rows instead of doubling them.
        Me.TblloctblmstTableAdapter.Fill(Me.Ds_tablconfig.tblloctblmst, mainfrm.loccode)

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.TblloctblmstTableAdapter.Update(Me.Ds_tablconfig.tblloctblmst)

    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.TblloctblmstBindingSource.AddNew()

    End Sub

    Private Sub TblloctblmstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblloctblmstBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the value still being edited into the current row; without
        ' them UpdateAll misses the last change.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TblloctblmstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_tablconfig)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub tblmngr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TblloctblmstBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblloctblmstBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            TblloctblmstBindingSource.Position = e.NewIndex
            ' Mono's ComboBox keeps the text it showed when the new row's value is in no item; .NET shows none chosen.
            If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = ""
            If ComboBox2.SelectedIndex = -1 Then ComboBox2.Text = ""
        End If
    End Sub

    Private Sub TblloctblmstBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TblloctblmstBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
