Public Class SUPPLIERMASTER

    Private Sub TBLSUPPLIERMSTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TBLSUPPLIERMSTBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSSUPPLIERMASTER)

    End Sub

    Private Sub TBLSUPPLIERMSTBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBLSUPPLIERMSTBindingNavigatorSaveItem.Click
        ' Commit the open edit to its row first, or UpdateAll skips it.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TBLSUPPLIERMSTBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSSUPPLIERMASTER)

    End Sub

    Private Sub SUPPLIERMASTER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first so the combo box has FlagID values to match each supplier's FLAG.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TBLSUPPLIERMSTTableAdapter.Fill(Me.DSSUPPLIERMASTER.TBLSUPPLIERMST)
        ' Mono's Binding cannot parse an empty box into a Decimal column (.NET stores DBNull), and the failed validation keeps the focus.
        AddHandler MOBILENOTextBox.DataBindings("Text").Parse, Sub(s As Object, ev As ConvertEventArgs) If ev.Value.ToString() = "" Then ev.Value = DBNull.Value

    End Sub

    Private Sub TBLSUPPLIERMSTBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TBLSUPPLIERMSTBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            TBLSUPPLIERMSTBindingSource.Position = e.NewIndex
            ' Mono's ComboBox keeps the text it showed when the new row's value is in no item; .NET shows none chosen.
            If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = ""
        End If
    End Sub

    Private Sub TBLSUPPLIERMSTBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TBLSUPPLIERMSTBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
