' Highlights the clicked row of the report grid and shows two of its values in labels. A click on
' cell content recolours every row, then copies cells from the current row. Any other cell click
' only calls purchaseiteminfo.
Imports System.Data.DataTable
Imports System.Data.SqlClient

Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        purchaseiteminfo()
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        ' Every row is repainted on each click, so the row highlighted before goes back to white.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Only columns 0 to 4 count here; a selection in column 5 or later leaves its row
            ' unhighlighted.
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        billinfo()
    End Sub

    Sub billinfo()
        ' Reads cells 11 and 10 of the current row, so the grid needs at least twelve columns and
        ' a current row.
        lbluser.Text = DataGridView1registrationrpt.CurrentRow.Cells(11).Value
        lbltime.Text = DataGridView1registrationrpt.CurrentRow.Cells(10).Value

    End Sub
End Class
