' Keeps rows of the testnamezeropara table, keyed by test name and parameter name, in step with
' form controls, and mirrors each change in DataGridView1. Clicking a grid cell loads that row
' into ComboBox1, TextBox9 and ComboBox2, takes it off the grid and swaps the add button for the
' update and delete buttons. Every command reuses the form's cmd field on the connection cnt.
' Button13 separately builds rows in DataGridView1testnormalvalue with a running serial number,
' and two check boxes toggle panels.
Imports System.Data.OleDb

Partial Public Class testname
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid row is added only after ExecuteNonQuery returns, so a database error leaves the
    ''' grid unchanged.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim ct As Integer
        cmd = New OleDbCommand("insert into testnamezeropara values(?,?,?)", cnt)
        ' OleDb binds ? markers by position, so these calls must follow the table's column order:
        ' test name, TextBox9 value, parameter name.
        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
        cmd.Parameters.AddWithValue("?", TextBox9.Text)
        cmd.Parameters.AddWithValue("?", ComboBox2.Text)
        ct = cmd.ExecuteNonQuery
        DataGridView1.Rows.Add(ComboBox1.Text, TextBox9.Text, ComboBox2.Text)


        MsgBox("< - - - Success - - - >")
    End Sub

    ''' <summary>
    ''' Replaces a record by deleting the matching pair and inserting fresh values; if nothing
    ''' matched, the delete affects zero rows and the insert still runs.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim ct As Integer
        Dim tr As OleDbTransaction = cnt.BeginTransaction()
        Try
            cmd = New OleDbCommand("delete from testnamezeropara where testname=? and parametername=?", cnt)
            ' Both commands join tr, so a failure in either rolls back both, and Throw passes the
            ' error on before the grid is touched.
            cmd.Transaction = tr
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", ComboBox2.Text)
            ct = cmd.ExecuteNonQuery


            cmd = New OleDbCommand("insert into testnamezeropara values(?,?,?)", cnt)
            cmd.Transaction = tr
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", TextBox9.Text)
            cmd.Parameters.AddWithValue("?", ComboBox2.Text)
            ct = cmd.ExecuteNonQuery
            tr.Commit()
        Catch
            tr.Rollback()
            Throw
        End Try
        ' Puts back the row that was taken off the grid when editing began.
        DataGridView1.Rows.Add(ComboBox1.Text, TextBox9.Text, ComboBox2.Text)
        MsgBox("< - - - Success - - - >")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim ct As Integer
        cmd = New OleDbCommand("delete from testnamezeropara where testname=? and parametername=?", cnt)
        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
        cmd.Parameters.AddWithValue("?", ComboBox2.Text)
        ct = cmd.ExecuteNonQuery
        ' The grid row is removed only when the current row shows the same pair, e.g. combos
        ' CBC/Hb with CBC/PCV selected deletes the database row but leaves the grid alone.
        If DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow AndAlso Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value) = ComboBox1.Text AndAlso Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value) = ComboBox2.Text Then
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        End If
        MsgBox("< - - Delete Success - - - >")
    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Acts only when the first column's cell is selected.
        If DataGridView1.CurrentRow.Cells(0).Selected = True Then
            If MsgBox("DO YOU WANT TO EDIT TEST NAME", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                ComboBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
                TextBox9.Text = DataGridView1.CurrentRow.Cells(1).Value
                ComboBox2.Text = DataGridView1.CurrentRow.Cells(2).Value

                ' The row leaves the grid now; Button15 adds it back after saving.
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

                Button14.Hide()
                Button15.Show()
                Button16.Show()

            End If

        End If
    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Val turns non-numeric serial text into 0; TextBox4 fills two columns.
        DataGridView1testnormalvalue.Rows.Add(TextBox4.Text, TextBox5.Text, txttestid.Text, TextBox6.Text, TextBox7.Text, ComboBox3.Text, Val(TextBox10.Text), TextBox4.Text, 0, 0, txttestname.Text)
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        ' Advances the serial, e.g. "3" becomes 4 and "" becomes 1.
        TextBox10.Text = Val(TextBox10.Text) + 1
        TextBox4.Select()
    End Sub

    Private Sub ComboBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moves focus to the add button so a further Enter press can activate it.
            Button13.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub DataGridView1testname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testname.CellContentClick

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            DataGridView1testname.Hide()
        Else
            DataGridView1testname.Show()
        End If

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            GroupBox2.Show()
        Else
            GroupBox2.Hide()
        End If
    End Sub
End Class
