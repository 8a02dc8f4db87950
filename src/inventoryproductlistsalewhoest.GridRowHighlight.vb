' Marks rows of DataGridView1 holding a selected cell gray with white text, and resets every other
' row to white with black text, on each cell click.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class inventoryproductlistsalewhoest
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Each row is repainted, which clears the previous highlight without tracking which row
        ' had it.
        For i = 0 To (DataGridView1.Rows.Count - 1)

            ' Only cells 0 to 5 are checked, so a selection in a later column leaves its row
            ' painted as unselected.
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then

                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

End Class
