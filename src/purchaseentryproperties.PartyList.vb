' Handles clicks on a form: one adds the typed party to a comma-separated list or moves focus on,
' and two remove a grid row along with its matching database record. Both deletions reuse the
' shared cmd and cnt fields, so cnt must already be open before ExecuteNonQuery runs.
Partial Public Class purchaseentryproperties
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbparty As System.Windows.Forms.ComboBox

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Answering No appends the party after a comma, so an empty RichTextBox2 gains a leading
        ' comma, e.g. "" then "A" gives ",A".
        If (MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
            Me.txtmauza1.Select()
        Else
            Me.cmbparty.Select()
            RichTextBox2.Text = RichTextBox2.Text + "," + cmbparty.Text
            ' Clearing the box lets the next party be typed straight away.
            Me.cmbparty.Text = ""

        End If

    End Sub

    Private Sub DataGridView1new_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1new.CellContentClick
        ' Removal runs only while column 5 is selected; column 0 labels the prompt and column 4
        ' supplies ascno.
        If DataGridView1new.CurrentRow.Cells(5).Selected = True Then
            If (MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1new.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
                cmd = New OleDb.OleDbCommand("delete from purchasepropertiesnew where ascno=?", cnt)
                cmd.Parameters.AddWithValue("@ascno", DataGridView1new.CurrentRow.Cells(4).Value)
                cmd.ExecuteNonQuery()
                ' The grid row goes only after the delete succeeds, so a failing ExecuteNonQuery
                ' leaves it shown.
                DataGridView1new.Rows.Remove(DataGridView1new.CurrentRow)
            End If

        End If

    End Sub

    Private Sub DataGridView2old_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2old.CellContentClick
        ' Same flow as the other grid, but column 4 triggers removal and column 3 holds ascno.
        If (DataGridView2old.CurrentRow.Cells(4).Selected = True) Then
            If (MsgBox("DO YOU WANT TO REMOVE : " & DataGridView2old.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
                cmd = New OleDb.OleDbCommand("delete from purchasepropertiesold where ascno=?", cnt)
                cmd.Parameters.AddWithValue("@ascno", DataGridView2old.CurrentRow.Cells(3).Value)
                cmd.ExecuteNonQuery()
                DataGridView2old.Rows.Remove(DataGridView2old.CurrentRow)
            End If

        End If
    End Sub
End Class
