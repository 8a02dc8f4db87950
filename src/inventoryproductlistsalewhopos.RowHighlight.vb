' Recolors grid rows on each cell click, so rows with a selected cell in the first six columns
' show white text on gray and all other rows show black on white.
Partial Public Class inventoryproductlistsalewhopos
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        ' Every row is rescanned, so a row highlighted earlier goes back to white once its cells
        ' are no longer selected.
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Only columns 0 through 5 are tested, so a selection in a later column leaves its row
            ' unhighlighted.
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True _
                Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True _
                 Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = System.Drawing.Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = System.Drawing.Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
