' When a report grid cell is clicked, columns 11 and 10 of the current row are copied into two
' labels. A click on cell content also recolours every row to mark the selection, unless
' chkerrorhighlight is checked.
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        purchaseiteminfo()
        billinfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

        ' While chkerrorhighlight is checked, row colours are left as they are.
        If chkerrorhighlight.Checked = False Then

            ' Every row is repainted, so the previously marked row returns to white.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                ' Only the first five columns count, so a row selected only through a later column
                ' is painted white.
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

                Else

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
            Next

        End If

        billinfo()
    End Sub

    Public Sub billinfo()
        ' With no current row, the labels keep their previous text.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        ' The labels depend on column order: moving columns 10 or 11 changes what they show.
        lbluser.Text = DataGridView1registrationrpt.CurrentRow.Cells(11).Value
        lbltime.Text = DataGridView1registrationrpt.CurrentRow.Cells(10).Value
    End Sub

End Class
