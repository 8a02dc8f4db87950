' Filters the account grid as the user types: key presses on the grid build a search string in
' lblsearch, and each accepted key reloads the rows from accountnameentry whose account name
' contains it. Enter reruns the current search unchanged.
Partial Public Class inventoryaccountlist
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Other control keys leave the search and grid untouched, while backspace (8) and Enter
        ' (13) go on to reload.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 13 Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = 8 Then
            ' The empty check keeps Remove off index -1, so "abc" becomes "ab".
            If lblsearch.Text <> "" Then lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
        ElseIf Asc(e.KeyChar) = 13 Then
        Else
            lblsearch.Text = lblsearch.Text + e.KeyChar
        End If
        Me.DataGridView1.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,mob1,oppdr,oppcr,perdaypey from accountnameentry where accname like ? order by accname asc", cnt)
        ' The % on both sides makes this a contains match, so "ab" matches "Kabir".
        cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
        reader = cmd.ExecuteReader
        Do While (reader.Read)
            Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))
        Loop
        ' Closing the reader frees the shared connection for the next key press's query.
        reader.Close()
    End Sub

End Class
