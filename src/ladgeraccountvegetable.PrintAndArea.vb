' Builds a printable report from the ledger grid and adjusts its display. The print button strips
' "Total :" rows from the grid and empties the reporta table through the shared command and
' connection. It then writes one reporta row per grid row and opens the print form. A key-up
' handler highlights rows, and the area box drops open on focus.
Imports System.Data.OleDb

Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbarea As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    Private Sub cmbgroupname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroupname.SelectedIndexChanged


    End Sub


    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
' The loop's upper bound is fixed when it starts, and RemoveAt shifts later rows up. Jumping back
' here rescans from row 0 after each removal, so adjacent total rows are not skipped and no index
' runs past the end.
ee:
        For i As Int32 = 0 To DataGridView1.Rows.Count - 1 Step 1
            If (DataGridView1.Rows(i).Cells(1).Value) = "Total :" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo ee
            End If
        Next
        Try


            ' Emptying reporta first means the report shows only the current grid contents.
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()

            For j As Int32 = 0 To DataGridView1.Rows.Count - 1 Step 1

                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' OleDb "?" parameters bind by position, so this array order must match r1 to r12.
                ' Prefixing "" turns an empty cell value into an empty string.
                For Each v As String In New String() {login.ComboBox1.Text, greenvegetablework.Labeladdress1.Text, greenvegetablework.Labeladdress1.Text, greenvegetablework.Labelmobileno.Text, "" & DataGridView1.Rows(j).Cells(1).Value, "" & DataGridView1.Rows(j).Cells(2).Value, "" & DataGridView1.Rows(j).Cells(3).Value, "" & DataGridView1.Rows(j).Cells(4).Value, "" & DataGridView1.Rows(j).Cells(5).Value, txtdr.Text, txtcr.Text, txtbal.Text}
                    cmd.Parameters.AddWithValue("?", v)
                Next

                cmd.ExecuteNonQuery()
            Next
            printshow.Label1printshow.Text = "groupoutstanding"
            printshow.Show()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For b As Int32 = 0 To DataGridView1.Rows.Count - 1 Step 1

            ' A row is shown as selected when any of its first six cells is selected; every other
            ' row is reset to black on white.
            If (DataGridView1.Rows(b).Cells(0).Selected) Or (DataGridView1.Rows(b).Cells(1).Selected) Or (DataGridView1.Rows(b).Cells(2).Selected) Or (DataGridView1.Rows(b).Cells(3).Selected) Or (DataGridView1.Rows(b).Cells(4).Selected Or (DataGridView1.Rows(b).Cells(5).Selected)) Then

                DataGridView1.Rows(b).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(b).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(b).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(b).DefaultCellStyle.ForeColor = Color.Black

            End If


        Next
    End Sub

    Private Sub cmbarea_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbarea.GotFocus
        cmbarea.DroppedDown = True


    End Sub

    Private Sub cmbarea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbarea.SelectedIndexChanged


    End Sub
End Class
