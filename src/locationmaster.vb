Public Class locationmaster

    Private Sub TbllocmstBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbllocmstBindingNavigatorSaveItem.Click
        ' Commits pending edits first; otherwise UpdateAll would miss them.
        Me.Validate()
        Me.TbllocmstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dslocation)
    End Sub

    Private Sub locationmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lookups load before locations so the combo boxes can match each row's Flag and
        ' CompanyCode.
        Me.TblcompanymstTableAdapter.Fill(Me.Dscompany.tblcompanymst)
        Me.TblflagmstTableAdapter.Fill(Me.Dsflagmst.tblflagmst)
        Me.TbllocmstTableAdapter.Fill(Me.Dslocation.tbllocmst)

    End Sub
End Class
