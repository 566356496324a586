Public Class locationmaster

    Private Sub TbllocmstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbllocmstBindingNavigatorSaveItem.Click
        ' Commits pending edits first; otherwise UpdateAll would miss them.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TbllocmstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dslocation)
    End Sub

    Private Sub locationmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lookups load before locations so the combo boxes can match each row's Flag and
        ' CompanyCode.
        Me.TblcompanymstTableAdapter.Fill(Me.Dscompany.tblcompanymst)
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TbllocmstTableAdapter.Fill(Me.Dslocation.tbllocmst)
        ' Mono's Binding cannot parse an empty box into a Decimal column (.NET stores DBNull), and the failed validation cancels closing.
        AddHandler RegkeyTextBox.DataBindings("Text").Parse, Sub(s As Object, ev As ConvertEventArgs) If ev.Value.ToString() = "" Then ev.Value = DBNull.Value

    End Sub

    Private Sub TbllocmstBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TbllocmstBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then TbllocmstBindingSource.Position = e.NewIndex
    End Sub

    Private Sub TbllocmstBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TbllocmstBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
