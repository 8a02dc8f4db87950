''' <summary>
''' Lists samples whose report date falls in a date range in a grid and paints red each row that has
''' a matching record in newtestdonereport. On load the range is one day, taken from homepage's
''' today picker; Button1 uses the two pickers on this form. Both handlers run the same two steps:
''' fill the grid from a join of sampleentry and sampledetails, then query newtestdonereport once
''' per grid row. Any error shows its message in a box and leaves the grid as far as it got.
''' </summary>
Public Class testreportpending

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct s.receivedate,s.reportdate,s.idno,se.regno,s.paitentname,s.geneder,s.add1,s.phone1,s.person from sampleentry s,sampledetails se where s.idno=se.idno and s.reportdate between ? and ?", cnt)
            ' OleDb binds "?" parameters by position, so the from date must be added before the to
            ' date; BETWEEN includes both ends.
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
            End While
            ' The reader is closed here so the per-row queries can open new readers through cmd on
            ' the same connection.
            reader.Close()
            For c As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select * from newtestdonereport s where idno=?", cnt)
                ' Cells(3) holds the fourth selected column, regno, which is compared against
                ' idno.
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(c).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' One or more matches turn the row red; no match leaves its default color.
                    DataGridView1registrationrpt.Rows(c).DefaultCellStyle.BackColor = Color.Red

                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub testreportpending_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct s.receivedate,s.reportdate,s.idno,se.regno,s.paitentname,s.geneder,s.add1,s.phone1,s.person from sampleentry s,sampledetails se where s.idno=se.idno and s.reportdate between ? and ?", cnt)
            ' Both bounds are the same date, so only rows whose report date equals that day are
            ' listed.
            cmd.Parameters.AddWithValue("?", homepage.DATETIMEPIKER1today.Value.Date)
            cmd.Parameters.AddWithValue("?", homepage.DATETIMEPIKER1today.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select * from newtestdonereport s where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(c).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows(c).DefaultCellStyle.BackColor = Color.Red

                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
