' On load the form fills a grid with five fixed rows; the save handler deletes every row of
' testnameparameter and inserts one row per grid row in a single transaction on the shared
' connection.cnt, and the other button closes the form.
Imports System.Data.OleDb
Public Class testnameparameterfixed

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The delete and all the inserts share tr, so a failure on any row also undoes the delete.
        Dim tr As OleDbTransaction = connection.cnt.BeginTransaction()
        Try
            connection.cmd = New OleDbCommand("delete from testnameparameter", connection.cnt, tr)
            connection.cmd.ExecuteNonQuery()
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Each grid row gets a new command so its parameters don't pile up; OleDb binds
                ' each ? by position, so the @p names only set the order.
                connection.cmd = New OleDbCommand("insert into testnameparameter values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt, tr)
                connection.cmd.Parameters.AddWithValue("@p0", DataGridView1.Rows(i).Cells(0).Value)
                connection.cmd.Parameters.AddWithValue("@p1", DataGridView1.Rows(i).Cells(1).Value)
                For j As Integer = 2 To 13
                    ' Concatenating with "" turns an empty (Nothing) cell into an empty string, so
                    ' cells 2 to 13 never send a null.
                    connection.cmd.Parameters.AddWithValue("@p" & j, "" & DataGridView1.Rows(i).Cells(j).Value)
                Next
                connection.cmd.ExecuteNonQuery()


            Next
            tr.Commit()
        Catch
            tr.Rollback()
            ' Rethrowing after the rollback lets the caller still see the original error.
            Throw
        End Try
    End Sub

    Private Sub testnameparameterfixed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each row has fourteen values, one for each ? in the insert statement.
        DataGridView1.Rows.Add(1, 3, "NORMAL", "1:20", "1:40", "1:80", "1:160", "1:320", "1:640", 0, 0, 0, 0, 0)
        DataGridView1.Rows.Add(2, 3, "S.Typhi O", " ", " ", " ", " ", " ", " ", 0, 0, 0, 0, 0)
        DataGridView1.Rows.Add(3, 3, "S.Typhi H", " ", " ", " ", " ", " ", " ", 0, 0, 0, 0, 0)
        DataGridView1.Rows.Add(4, 3, "S.Para A H", " ", " ", " ", " ", " ", " ", 0, 0, 0, 0, 0)
        DataGridView1.Rows.Add(5, 3, "S.Para B H", " ", " ", " ", " ", " ", " ", 0, 0, 0, 0, 0)
    End Sub
End Class
