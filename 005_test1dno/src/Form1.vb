Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces rather than appends rows.
        Me.PayTableAdapter.Fill(Me.BasicPayDataSet.pay)

    End Sub
End Class
