Public Class Frm_taxmst

    Private Sub TbltaxmstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbltaxmstBindingNavigatorSaveItem.Click
        ' Commit pending edits first, or UpdateAll skips the last typed change.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TbltaxmstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dstaxmst)

    End Sub

    Private Sub Frm_taxmst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first so the combo can match each tax row's Flag value.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TbltaxmstTableAdapter.Fill(Me.Dstaxmst.Tbltaxmst)
        ' Mono's Binding cannot parse an empty box into a Decimal column (.NET stores DBNull), and the failed validation keeps the focus.
        AddHandler TaxRateTextBox.DataBindings("Text").Parse, Sub(s As Object, ev As ConvertEventArgs) If ev.Value.ToString() = "" Then ev.Value = DBNull.Value

    End Sub

    Private Sub TbltaxmstBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TbltaxmstBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            TbltaxmstBindingSource.Position = e.NewIndex
            ' Mono's ComboBox keeps the text it showed when the new row's value is in no item; .NET shows none chosen.
            If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = ""
        End If
    End Sub

    Private Sub TbltaxmstBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TbltaxmstBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
