''' <summary>
''' Fills the Donor table when the form loads; the navigator's save button commits pending edits,
''' then writes every dataset change back.
''' </summary>
Public Class Form1

    Private Sub DonorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DonorBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the current row's edit so UpdateAll sees it.
        Me.DonorBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DonorDBDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DonorTableAdapter.Fill(Me.DonorDBDataSet.Donor)

    End Sub
End Class
