' Builds a daily staff attendance sheet. On load, the grid gets one row per distinct employee
' name, marked "P". Clicking a row flips its mark between "P" and "A". Saving is refused if
' staffattandance already has an attdate equal to the first picker's text; otherwise one record is
' inserted per grid row and the grid is cleared. All queries share the connection object's cnt,
' cmd and reader, and the check's reader is closed on every path before the inserts run.
Imports System.Data.OleDb

Public Class attandancein

    Private Sub attance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As String
        Try
            connection.cmd = New OleDbCommand("select distinct fullname from employname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read())
                With DataGridView1.Rows()
                    ' Column order is name, mark, DateTimePicker1depa text, DateTimePicker1 text;
                    ' Button1_Click reads cells 2 and 3 back by these positions.
                    Dim item1 As Object() = {connection.reader.Item(0), "P", DateTimePicker1depa.Text, DateTimePicker1.Text}
                    .Add(item1)
                End With
            End While
            connection.reader.Close()
            c = DateTimePicker1depa.Value.ToString("dd")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label62.Text = TimeOfDay
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            connection.cmd = New OleDbCommand("select attdate from staffattandance", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While (connection.reader.Read())
                ' This compares the picker's display text with the stored value, so a match
                ' depends on both using the same date format.
                If (DateTimePicker1depa.Text = connection.reader.Item(0)) Then
                    MsgBox("NO ALLOW ATTANDANCE ALL READY CREATED")
                    connection.reader.Close()
                    Exit Sub
                End If
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            Exit Sub
        End Try
        Try
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' OleDb placeholders bind by position, so the AddWithValue calls below must follow
                ' the table's column order.
                connection.cmd = New OleDbCommand("insert into staffattandance values(?,?,?,?,?,?)", connection.cnt)
                ' Appending "" turns a Nothing cell into an empty string.
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DateTimePicker1depa.Text)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(3).Value & "")
                ' Day of month as two digits; the 7th gives "07".
                connection.cmd.Parameters.AddWithValue("?", DateTimePicker1depa.Value.ToString("dd"))
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(2).Value & "")
                ' Each row is committed on its own, so a failure partway leaves the earlier rows
                ' stored and the grid uncleared.
                connection.cmd.ExecuteNonQuery()
            Next
            DataGridView1.Rows.Clear()
            MsgBox("TODAY ATTANTANCE SUCCESS")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header click gives RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Any value other than "A" becomes "A", so a row loaded as "P" turns to "A" on the first
        ' click.
        If DataGridView1.CurrentRow.Cells(1).Value = "A" Then
            DataGridView1.CurrentRow.Cells(1).Value = "P"
        Else
            DataGridView1.CurrentRow.Cells(1).Value = "A"
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
