' Copies the user and time values of the grid's current row into two labels; a cell click also
' runs purchaseiteminfo before refreshing the labels.
Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        purchaseiteminfo()
        billinfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        billinfo()
    End Sub

    Sub billinfo()
        ' With no current row, such as on an empty grid, both labels keep their previous text.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        ' Columns are read by index, so the grid needs at least twelve columns: index 11 fills
        ' lbluser and index 10 fills lbltime.
        lbluser.Text = DataGridView1registrationrpt.CurrentRow.Cells(11).Value
        lbltime.Text = DataGridView1registrationrpt.CurrentRow.Cells(10).Value
    End Sub

End Class
