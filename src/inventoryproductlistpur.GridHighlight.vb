' On each cell click, repaints every row of DataGridView1: rows with a selected cell in columns 0
' to 5 turn gray with white text, and all others turn white with black text.
Imports System.Data.SqlClient

Partial Public Class inventoryproductlistpur
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        'other Row Change Color
        For i As Int32 = 0 To DataGridView1.Rows.Count - 1
            ' Or evaluates all six operands, so the grid needs at least six columns or Cells(5)
            ' throws.
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                ' This reset clears the gray from rows whose selection has moved elsewhere.
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next


    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub


End Class
