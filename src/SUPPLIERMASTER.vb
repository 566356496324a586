Public Class SUPPLIERMASTER

    Private Sub TBLSUPPLIERMSTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TBLSUPPLIERMSTBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSSUPPLIERMASTER)

    End Sub

    Private Sub TBLSUPPLIERMSTBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBLSUPPLIERMSTBindingNavigatorSaveItem.Click
        ' Commit the open edit to its row first, or UpdateAll skips it.
        Me.Validate()
        Me.TBLSUPPLIERMSTBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DSSUPPLIERMASTER)

    End Sub

    Private Sub SUPPLIERMASTER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first so the combo box has FlagID values to match each supplier's FLAG.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TBLSUPPLIERMSTTableAdapter.Fill(Me.DSSUPPLIERMASTER.TBLSUPPLIERMST)

    End Sub
End Class
