Public Class vendormst

    Private Sub TblvendormstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblvendormstBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the current row's pending edits to the dataset; otherwise
        ' UpdateAll misses them.
        ' Mono's ContainerControl.Validate is not implemented: validating each child pushes its value, a code-set one too.
        Me.ValidateChildren(ValidationConstraints.None)
        Me.TblvendormstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_vendormst)

    End Sub

    Private Sub vendormst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Try
            Me.TblvendormstTableAdapter.Fill(Me.Ds_vendormst.tblvendormst, CDec(mainfrm.loccode))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Filling only a blank branch code stamps new rows from Add new without overwriting loaded
        ' records.
        If LoccodeTextBox.Text = "" Then
            LoccodeTextBox.Text = mainfrm.loccode
            CompanycodeTextBox.Text = mainfrm.companycode
        End If

    End Sub

    Private Sub TblvendormstBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblvendormstBindingSource.ListChanged
        ' Mono's BindingSource.AddNew does not move Position to the new row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            TblvendormstBindingSource.Position = e.NewIndex
            ' Mono's ComboBox keeps the text it showed when the new row's value is in no item; .NET shows none chosen.
            If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = ""
        End If
    End Sub

    Private Sub TblvendormstBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TblvendormstBindingNavigator.ItemClicked
        ' Mono's BindingNavigator does not validate the focused box before Add new or a move: its value would miss the row it leaves.
        Me.ValidateChildren(ValidationConstraints.None)
    End Sub
End Class
