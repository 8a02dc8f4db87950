' Rebuilds the admin form's staff and IPD grids when Button5 is clicked, reusing the form's shared
' connection, command and reader. Staff rows get their login type and attendance for the homepage
' date picker's day. IPD rows list undischarged patients with days since admission. Each grid has
' its own Try block, so a staff failure is reported and the IPD grid still loads.
Partial Public Class adminwindow
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Rows are rebuilt on each click, and later loops read the name this query puts in
            ' Cells(0).
            DataGridView1staff.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct fullname from employname", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' Attendance defaults to "A", so a staff member with no record for the day shows
                ' as absent.
                DataGridView1staff.Rows.Add(reader(0), "-", "A", 0)
            End While
            ' The shared reader must be closed before the next command runs on the connection.
            reader.Close()

            For i As Integer = 0 To DataGridView1staff.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
                ' With several login rows, the last one read wins; with none, "-" remains.
                cmd.Parameters.AddWithValue("?", If(DataGridView1staff.Rows(i).Cells(0).Value, DBNull.Value))
                reader = cmd.ExecuteReader

                While reader.Read
                    DataGridView1staff.Rows(i).Cells(1).Value = reader(0)

                End While
                reader.Close()

            Next
            For i As Integer = 0 To DataGridView1staff.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select staffname,attandance from staffattandance where staffname=? and attdate between ? and ?", cnt)
                cmd.Parameters.AddWithValue("?", If(DataGridView1staff.Rows(i).Cells(0).Value, DBNull.Value))
                ' Both bounds are the same date, so only that single day's attendance matches.
                cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
                cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
                reader = cmd.ExecuteReader

                While reader.Read
                    DataGridView1staff.Rows(i).Cells(2).Value = Convert.ToString(reader(1))

                End While
                reader.Close()
                ' Only "A" and "P" are styled; other values keep the default colours.
                If DataGridView1staff.Rows(i).Cells(2).Value = "A" Then
                    DataGridView1staff.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    DataGridView1staff.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
                If DataGridView1staff.Rows(i).Cells(2).Value = "P" Then
                    DataGridView1staff.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1staff.Rows(i).DefaultCellStyle.ForeColor = Color.Green

                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            DataGridView3ipd.Rows.Clear()
            ' dischargeyesno 0 selects the still-open admissions.
            cmd = New OleDb.OleDbCommand("select distinct ipd.regnoipd,ipd.patientname,ipd.ipddate from ipdservice ipd where ipd.dischargeyesno=" & 0 & " order by ipd.regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView3ipd.Rows.Add(reader(0), reader(1), reader(2), 0, 0, "OPEN IPD", "DISCHARGE")
            End While
            reader.Close()

            For i As Integer = 0 To DataGridView3ipd.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select dateadmitt from roombooking where regnumber=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView3ipd.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A null room admission date leaves the IPD date from the first query in
                    ' place.
                    If IsDBNull(reader(0)) Then Continue While
                    DataGridView3ipd.Rows(i).Cells(2).Value = reader(0)
                    If DataGridView3ipd.Rows(i).Cells(2).Value = reader(0) Then
                        DataGridView3ipd.Rows(i).Cells(2).Style.BackColor = Color.YellowGreen
                    Else
                        DataGridView3ipd.Rows(i).Cells(2).Style.BackColor = Color.Black
                    End If
                End While
                reader.Close()


                Dim time As DateTime = Convert.ToDateTime(DataGridView3ipd.Rows(i).Cells(2).Value)
                Dim time1 As DateTime = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)

                Dim elapsedSpan = time1.Subtract(time)
                ' Days truncates to whole days: admitted on the 1st, today the 4th, gives 3.
                DataGridView3ipd.Rows(i).Cells(3).Value = Convert.ToInt32(elapsedSpan.Days)

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
