' Lists patients whose next-visit date, kept in the opd remarks column, falls in a date window. On
' load the database filters by the homepage date; the button reads every row and filters in code
' between two pickers. Both paths clear the grid first, fill seven columns with a literal 0
' second, and show any exception's message.
Imports System.Data.OleDb
Public Class remindernextvisit

    Private Sub remindernextvisit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDbCommand("select testdate,0,opdidno,nameofpaintent,mob,add,remarks from opd where remarks between ? and ?", cnt)
            ' Both placeholders get the same date, so only rows whose remarks equal that one day
            ' are listed.
            cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
            reader = cmd.ExecuteReader

            Do While reader.Read
                ' Cells are copied by position, so the grid's column order must follow the select
                ' list.
                Dim row As Object() = New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6)}
                DataGridView1registrationrpt.Rows.Add(row)
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub DateTimePicker1to_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            DataGridView1registrationrpt.Rows.Clear()

            ' There is no WHERE clause here, so any row whose remarks is not a date is skipped in
            ' the loop.
            cmd = New OleDbCommand("select testdate,0,opdidno,nameofpaintent,mob,add,remarks from opd", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read
                ' remarks holds the next-visit date as "dd-MM-yyyy" text, so it is read as a date
                ' to compare with the range. A from date after the to date lists no rows.
                If IsDate(reader(6)) AndAlso CDate(reader(6)) >= DateTimePicker1from.Value.Date AndAlso CDate(reader(6)) <= DateTimePicker1to.Value.Date Then
                    Dim row As Object() = New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6)}
                    DataGridView1registrationrpt.Rows.Add(row)
                End If
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
