Public Class Form1

    Private Sub DonorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DonorBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited first, or UpdateAll would not save its pending changes.
        Me.DonorBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DonorDBDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's DataGridView moves onto its new-row placeholder when the first rows arrive, and adds a
        ' blank donor there; the placeholder stays away while the donors load, and while there are none.
        Me.DonorDataGridView.AllowUserToAddRows = False
        Me.DonorTableAdapter.Fill(Me.DonorDBDataSet.Donor)
        Me.DonorDataGridView.AllowUserToAddRows = (Me.DonorDBDataSet.Donor.Count > 0)

    End Sub
End Class
