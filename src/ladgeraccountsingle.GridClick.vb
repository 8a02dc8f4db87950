' Handles clicks on the form: Button14 closes the form, and a click on any grid cell calls
' iteminfo, while a click on cell content does nothing extra.
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' This runs for every cell click, header cells included, because the event arguments are
        ' never checked.
        iteminfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
