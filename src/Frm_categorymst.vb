Public Class Frm_categorymst

    Private Sub TblcategorymstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblcategorymstBindingNavigatorSaveItem.Click
        ' Commit pending edits first, or UpdateAll skips them.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TblcategorymstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_productcategory)

    End Sub

    Private Sub Frm_categorymst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first, so the combo holds FlagID values before category rows bind to it.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst1.tblflagmst)
        Me.TblcategorymstTableAdapter.Fill(Me.Ds_productcategory.tblcategorymst)

    End Sub

    Private Sub TblcategorymstBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblcategorymstBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            TblcategorymstBindingSource.Position = e.NewIndex
            ' Mono's ComboBox keeps the text it showed when the new row's value is in no item; .NET shows none chosen.
            If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = ""
        End If
    End Sub

    Private Sub TblcategorymstBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TblcategorymstBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
