' Highlights the grid rows that contain a selected cell in their first six columns after each cell
' click, shown in gray with white text, and resets every other row to white with black text.
Imports System.Data.SqlClient
Imports WebCam_Capture
Imports System.Reflection.MethodInfo
Imports System.IO.Ports
Imports System.Drawing.Printing

Partial Public Class inventoryproductlistsalewhoestnouse
    Inherits System.Windows.Forms.Form

   Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
      For i As Integer = 0 To DataGridView1.Rows.Count - 1
         ' Assumes the grid has at least six columns. A selected cell in column 6 or later does
         ' not mark its row.
         If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
            DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
            DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
         Else
            ' The reset clears any earlier highlight, so only rows that are currently selected
            ' stay gray, and several rows can be gray under multi-selection.
            DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
            DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
         End If
      Next
   End Sub
   Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

   End Sub

End Class
