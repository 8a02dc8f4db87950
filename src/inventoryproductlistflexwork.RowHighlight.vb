' Repaints the grid on each cell click so that rows with a selected cell show gray with white
' text, and all other rows go back to white with black text.
Partial Public Class inventoryproductlistflexwork
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rescans every row on each click, not just the clicked one, so rows highlighted earlier are
    ''' reset when the selection moves.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim rws2 As Integer
        For rws2 = 0 To DataGridView1.Rows.Count - 1
            ' Only cells 0 through 5 are checked, so a selection in a later column leaves its row
            ' plain. With multi-select, several rows can turn gray at once.
            If DataGridView1.Rows(rws2).Cells(0).Selected = True Or DataGridView1.Rows(rws2).Cells(1).Selected = True Or DataGridView1.Rows(rws2).Cells(2).Selected = True Or DataGridView1.Rows(rws2).Cells(3).Selected = True Or DataGridView1.Rows(rws2).Cells(4).Selected = True Or DataGridView1.Rows(rws2).Cells(5).Selected = True Then
                'Fill The Back color 
                DataGridView1.Rows(rws2).DefaultCellStyle.BackColor = Color.Gray
                'Font Color 
                DataGridView1.Rows(rws2).DefaultCellStyle.ForeColor = Color.White
            Else
                'Fill The Back color 
                DataGridView1.Rows(rws2).DefaultCellStyle.BackColor = Color.White
                'Font Color 
                DataGridView1.Rows(rws2).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
