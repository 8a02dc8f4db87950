''' <summary>
''' Lists ultrasound entries whose date falls between the two date pickers, filling one grid with
''' them. One button gathers rows from four separate report tables and tags each row with a label
''' for its table. The other button reads a single table that already stores the test name. Both
''' handlers clear the grid first and reuse the shared command and reader, running each query and
''' closing its reader before the next one starts. Any error stops the remaining queries and is
''' shown in a message box, leaving whatever rows were already added.
''' </summary>
Public Class ultrasoundreport

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            DataGridView1testbooking.Rows.Clear()

            ' Create and execute the DB command
            cmd = New OleDb.OleDbCommand("select entrydate,patientname,regno,entryno,refby from wholeabdomen where entrydate between ? and ?", cnt)
            ' OleDb binds "?" placeholders by position, so the from date must be added before the
            ' to date; taking .Date drops the time of day from each picker.
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader


            While reader.Read
                ' Grid columns run date, test label, patient name, regno, entryno, refby, so the
                ' literal table label goes second even though it is not a selected column.
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), "WHOLEABDOMEN", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
            End While

            ' The reader is closed before the next command reuses the connection, since the next
            ' ExecuteReader opens another reader on it.
            reader.Close()


            ' Create and execute the DB command
            cmd = New OleDb.OleDbCommand("select entrydate,patientname,regno,entryno,refby from wholeabdomenpregnancy where entrydate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader


            While reader.Read
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), "wholeabdomenpregnancy", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
            End While

            reader.Close()

            ' Create and execute the DB command
            cmd = New OleDb.OleDbCommand("select entrydate,patientname,regno,entryno,refby from lowerabdomen where entrydate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader


            While reader.Read
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), "lowerabdomen", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
            End While
            reader.Close()

            ' Create and execute the DB command
            cmd = New OleDb.OleDbCommand("select entrydate,patientname,regno,entryno,refby from fetalstudy where entrydate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader


            While reader.Read
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), "fetalstudy", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
            End While

            reader.Close()



        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Clearing first means each click replaces the grid's rows rather than adding to them.
            DataGridView1testbooking.Rows.Clear()

            ' Create and execute the DB command
            cmd = New OleDb.OleDbCommand("select testdate,testname,patientname,0,sno,drname from newultrasoundreport where testdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader


            While reader.Read
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
            End While

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
