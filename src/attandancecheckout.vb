' Fills the grid with the distinct staff names and attendance values recorded for the day chosen
' in DateTimePicker1depa, then writes every grid row to staffattandancechkout in a single
' transaction. Both handlers use the shared connection cnt, which must already be open.
Imports System.Data.OleDb
Public Class attandancecheckout

    Private Sub attandancecheckout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The same formatted date is used as both ends of BETWEEN inside Access # delimiters,
            ' so only rows for that one day are matched.
            cmd = New OleDbCommand("select distinct staffname,attandance from staffattandance where attdate between #" & DateTimePicker1depa.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1depa.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While (reader.Read())
                ' The four cells are name, attendance, then the text of both pickers. Button1
                ' later inserts them in this order.
                DataGridView1.Rows.Add(reader(0), reader(1), DateTimePicker1depa.Text, DateTimePicker1.Text)
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim tran As OleDbTransaction = Nothing
        Try
            tran = cnt.BeginTransaction()
            For advancerep As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("insert into staffattandancechkout values(?,?,?,?)", cnt)
                cmd.Transaction = tran
                ' OleDb binds ? placeholders by position, not by name, so cells 0 to 3 must match
                ' the table's column order.
                cmd.Parameters.AddWithValue("@p1", Convert.ToString(DataGridView1.Rows(advancerep).Cells(0).Value))
                cmd.Parameters.AddWithValue("@p2", Convert.ToString(DataGridView1.Rows(advancerep).Cells(1).Value))
                cmd.Parameters.AddWithValue("@p3", Convert.ToString(DataGridView1.Rows(advancerep).Cells(2).Value))
                cmd.Parameters.AddWithValue("@p4", Convert.ToString(DataGridView1.Rows(advancerep).Cells(3).Value))
                cmd.ExecuteNonQuery()
            Next
            tran.Commit()
            ' If an insert throws, no rows are saved and the grid is kept.
            DataGridView1.Rows.Clear()
            MsgBox("TODAY ATTANTANCE CHECK OUT SUCCESS")
        Catch ex As Exception
            ' Rollback runs only while the transaction still holds its connection.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then
                tran.Rollback()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick refreshes the label with the current time of day.
        Label62.Text = TimeOfDay
    End Sub
End Class
