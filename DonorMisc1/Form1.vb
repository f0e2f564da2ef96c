Public Class Form1

    Private Sub DonorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DonorBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited first, or UpdateAll would not save its pending changes.
        Me.DonorBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DonorDBDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's DataGridView moves onto its new-row placeholder when the first rows arrive or the last is
        ' deleted, and adds a blank donor there; the placeholder stays off (the navigator adds donors).
        Me.DonorDataGridView.AllowUserToAddRows = False
        Me.DonorTableAdapter.Fill(Me.DonorDBDataSet.Donor)

    End Sub
End Class
