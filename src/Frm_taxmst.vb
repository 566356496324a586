Public Class Frm_taxmst

    Private Sub TbltaxmstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbltaxmstBindingNavigatorSaveItem.Click
        ' Commit pending edits first, or UpdateAll skips the last typed change.
        Me.Validate()
        Me.TbltaxmstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dstaxmst)

    End Sub

    Private Sub Frm_taxmst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first so the combo can match each tax row's Flag value.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TbltaxmstTableAdapter.Fill(Me.Dstaxmst.Tbltaxmst)

    End Sub
End Class
