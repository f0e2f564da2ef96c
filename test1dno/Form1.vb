Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces rather than appends rows.
        ' Mono's DataGridView moves onto its new-row placeholder when the first rows arrive, and adds a
        ' blank record there; the placeholder stays away while the records load.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.PayTableAdapter.Fill(Me.BasicPayDataSet.pay)
        Me.DataGridView1.AllowUserToAddRows = True

    End Sub
End Class
