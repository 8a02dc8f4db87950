Partial Public Class saleproperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Party names typed here are appended to RichTextBox2 as a comma-separated list.
    ''' </summary>
    Friend WithEvents cmbparty As System.Windows.Forms.ComboBox

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Yes moves focus on to txtmauza1, while No appends the party with a leading comma and
        ' clears the box for another entry, so an empty RichTextBox2 plus "A" becomes ",A".
        If MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            txtmauza1.Select()
        Else
            cmbparty.Select()
            RichTextBox2.Text = RichTextBox2.Text + "," + cmbparty.Text
            cmbparty.Text = ""
        End If
    End Sub

    Private Sub DataGridView1new_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1new.CellContentClick
        ' Only clicks landing in column 5 remove a row; the prompt shows column 0, and column 4
        ' holds the ascno key.
        If DataGridView1new.CurrentRow.Cells(5).Selected = True Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1new.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' OleDb binds "?" by position, so the "@ascno" name is not used for matching; cnt
                ' must already be open.
                cmd = New OleDb.OleDbCommand("delete from purchasepropertiesnew where ascno=?", cnt)
                cmd.Parameters.AddWithValue("@ascno", DataGridView1new.CurrentRow.Cells(4).Value)
                cmd.ExecuteNonQuery()
                ' The grid row is dropped only after the database delete succeeds.
                DataGridView1new.Rows.Remove(DataGridView1new.CurrentRow)
            End If
        End If
    End Sub

    Private Sub DataGridView2old_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2old.CellContentClick
        ' The old grid has one column fewer: remove is column 4 and ascno is column 3.
        If DataGridView2old.CurrentRow.Cells(4).Selected = True Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView2old.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDb.OleDbCommand("delete from purchasepropertiesold where ascno=?", cnt)
                cmd.Parameters.AddWithValue("@ascno", DataGridView2old.CurrentRow.Cells(3).Value)
                cmd.ExecuteNonQuery()
                DataGridView2old.Rows.Remove(DataGridView2old.CurrentRow)
            End If
        End If
    End Sub
End Class
