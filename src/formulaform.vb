''' <summary>
''' Fills the grid with six labelled rows when the form loads, then calls CAL whenever a cell is
''' validating and again once it has validated, so leaving a cell triggers CAL twice.
''' </summary>
Public Class formulaform

    Private Sub formulaform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each Rows.Add value lands in the first column, giving rows p1 to p6 in order.
        DataGridView1.Rows.Add("p1")
        DataGridView1.Rows.Add("p2")
        DataGridView1.Rows.Add("p3")
        DataGridView1.Rows.Add("p4")
        DataGridView1.Rows.Add("p5")
        DataGridView1.Rows.Add("p6")

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Sub CAL()

    End Sub

    Private Sub DataGridView1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        CAL()
    End Sub

    Private Sub DataGridView1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        CAL()
    End Sub
End Class
