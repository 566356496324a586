Public Class Frm_categorymst

    Private Sub TblcategorymstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblcategorymstBindingNavigatorSaveItem.Click
        ' Commit pending edits first, or UpdateAll skips them.
        Me.Validate()
        Me.TblcategorymstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Ds_productcategory)

    End Sub

    Private Sub Frm_categorymst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flags load first, so the combo holds FlagID values before category rows bind to it.
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst1.tblflagmst)
        Me.TblcategorymstTableAdapter.Fill(Me.Ds_productcategory.tblcategorymst)

    End Sub
End Class
