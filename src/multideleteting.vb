''' <summary>
''' Lists either registrations or sample entries dated between the two pickers, then deletes them
''' all at once or one row at a time. Every deletion also writes a row to userwork. Button1 and
''' Button4 fill the grid and set lbldeletetype to REGISTRATION or SAMPLE. Button3 and the grid's
''' click handler read that label to choose which tables to delete from, so a list must be loaded
''' first or neither path deletes anything. Both modes put the row key in cell 1 and the patient
''' name in cell 3, which the log rows depend on. All queries share the command, reader and
''' connection held on the connection object, so a reader is closed before the next command is
''' built.
''' </summary>
Public Class multideleteting
    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The label is the mode flag that Button3 and the cell-click handler test, so after this
        ' call any delete acts on registration rows.
        lbldeletetype.Text = "REGISTRATION"
        ' Column 2 keeps its designer width. Column 4 stays empty because the query fills only
        ' cells 0 to 3. Column 5 is the click target for single deletes.
        DataGridView1registrationrpt.Columns(0).Width = 121
        DataGridView1registrationrpt.Columns(1).Width = 121
        DataGridView1registrationrpt.Columns(3).Width = 121
        DataGridView1registrationrpt.Columns(4).Width = 121
        DataGridView1registrationrpt.Columns(5).Width = 121
        DataGridView1registrationrpt.Columns(0).HeaderText = "Date"
        DataGridView1registrationrpt.Columns(1).HeaderText = "Reg No"
        DataGridView1registrationrpt.Columns(2).HeaderText = "Entry No"
        DataGridView1registrationrpt.Columns(3).HeaderText = "NAME ......"
        DataGridView1registrationrpt.Columns(4).HeaderText = "-"
        DataGridView1registrationrpt.Columns(5).HeaderText = "One By One delete"
        ' Rows from an earlier listing, including sample rows, are cleared so the grid never mixes
        ' modes.
        DataGridView1registrationrpt.Rows.Clear()
        ' Dates are formatted month-day-year inside # delimiters, the Access date-literal form,
        ' and BETWEEN includes both ends. The format keeps only the date, so any time of day in
        ' the pickers is dropped.
        connection.cmd = New OleDb.OleDbCommand("select regdate,regid,regbillno,namepatient from registration where regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            ' Cells 0 to 3 receive regdate, regid, regbillno and namepatient. The delete paths
            ' read regid from cell 1 and regbillno from cell 2.
            DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3))
        End While
        connection.reader.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lbldeletetype.Text = "REGISTRATION" Then
            Try
                ' The in-patient check uses each row's Reg No and Entry No. A match stops
                ' the whole batch before anything is deleted.
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' OleDb binds ? placeholders by position, not by parameter name, so the
                    ' AddWithValue calls must stay in placeholder order.
                    connection.cmd = New OleDb.OleDbCommand("select regnoipd from ipdservice where regnoipd=? and regbillno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regnoipd", DataGridView1registrationrpt.Rows(i).Cells(1).Value)
                    connection.cmd.Parameters.AddWithValue("@regbillno", DataGridView1registrationrpt.Rows(i).Cells(2).Value)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        ' The query already filters on regnoipd, so any returned row means an
                        ' in-patient service record exists for this registration.
                        If connection.reader(0) = DataGridView1registrationrpt.Rows(i).Cells(1).Value Then
                            MsgBox(" <- Sorry No Delete Becouse Patient Shift In ' IPD/DISCHARGE ' ->" & DataGridView1registrationrpt.Rows(i).Cells(2).Value)
                            ' The reader is closed before leaving so the shared connection can run
                            ' the next command.
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The prompt appears only after every row has passed the check. An empty grid skips
            ' both loops but still asks.
            If MsgBox("DO YOU WANT TO - D E L E T E REGISTRATION ALL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                        ' Rows are deleted one at a time with no transaction. If a command throws,
                        ' the catch shows the message, rows already processed stay deleted and the
                        ' grid is not cleared.
                        connection.cmd = New OleDb.OleDbCommand("delete from  registration where regid=? and regbillno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@regid", DataGridView1registrationrpt.Rows(i).Cells(1).Value)
                        connection.cmd.Parameters.AddWithValue("@regbillno", DataGridView1registrationrpt.Rows(i).Cells(2).Value)
                        connection.cmd.ExecuteNonQuery()
                        ' The log row takes ten values in table order: kind, action, key, today,
                        ' key again, name, a constant 0, user, time and today again. User, time
                        ' and today come from the home form's controls.
                        connection.cmd = New OleDb.OleDbCommand("insert into userwork values('REG','DELETE ALL',?,?,?,?,0,?,?,? )", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@p1", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("@p2", homepage.DATETIMEPIKER1today.Text)
                        connection.cmd.Parameters.AddWithValue("@p3", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("@p4", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(3).Value))
                        connection.cmd.Parameters.AddWithValue("@p5", homepage.Label2user.Text)
                        connection.cmd.Parameters.AddWithValue("@p6", homepage.lbltime.Text)
                        connection.cmd.Parameters.AddWithValue("@p7", homepage.DATETIMEPIKER1today.Text)
                        connection.cmd.ExecuteNonQuery()
                    Next
                    ' Reached only when the whole loop finished without an exception.
                    DataGridView1registrationrpt.Rows.Clear()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' Sample mode deletes at once, with no in-patient check and no confirmation prompt.
        If lbldeletetype.Text = "SAMPLE" Then
            Try
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

                    ' Cell 1 holds idno in sample mode. The entry and its detail rows are removed
                    ' by that same key, entry first.
                    connection.cmd = New OleDb.OleDbCommand("delete from  sampleentry where idno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@idno", DataGridView1registrationrpt.Rows(i).Cells(1).Value)
                    connection.cmd.ExecuteNonQuery()
                    connection.cmd = New OleDb.OleDbCommand("delete from  sampledetails where idno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@idno", DataGridView1registrationrpt.Rows(i).Cells(1).Value)
                    connection.cmd.ExecuteNonQuery()
                    ' Same ten-value log layout as registrations, tagged SAMPLE. Cell 3 here is
                    ' the patient name from paitentname.
                    connection.cmd = New OleDb.OleDbCommand("insert into userwork values('SAMPLE','DELETE ALL',?,?,?,?,0,?,?,? )", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@p1", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
                    connection.cmd.Parameters.AddWithValue("@p2", homepage.DATETIMEPIKER1today.Text)
                    connection.cmd.Parameters.AddWithValue("@p3", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
                    connection.cmd.Parameters.AddWithValue("@p4", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(3).Value))
                    connection.cmd.Parameters.AddWithValue("@p5", homepage.Label2user.Text)
                    connection.cmd.Parameters.AddWithValue("@p6", homepage.lbltime.Text)
                    connection.cmd.Parameters.AddWithValue("@p7", homepage.DATETIMEPIKER1today.Text)
                    connection.cmd.ExecuteNonQuery()
                Next

                DataGridView1registrationrpt.Rows.Clear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        ' Acts only when the current row's column-5 cell is selected, so clicks in other columns
        ' do nothing.
        If DataGridView1registrationrpt.CurrentRow.Cells(5).Selected = True Then
            ' In sample mode the row's sample and its tests are deleted by idno, as Button3 does.
            If lbldeletetype.Text = "SAMPLE" Then
                ' Unlike the batch sample delete, a single sample delete asks for confirmation.
                If MsgBox("DO YOU TO - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        connection.cmd = New OleDb.OleDbCommand("delete from  sampleentry where idno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@idno", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                        connection.cmd.ExecuteNonQuery()
                        connection.cmd = New OleDb.OleDbCommand("delete from  sampledetails where idno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@idno", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                        connection.cmd.ExecuteNonQuery()
                        connection.cmd = New OleDb.OleDbCommand("insert into userwork values('SAMPLE','DELETE',?,?,?,?,0,?,?,?)", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@p1", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("@p2", homepage.DATETIMEPIKER1today.Text)
                        connection.cmd.Parameters.AddWithValue("@p3", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("@p4", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(3).Value))
                        connection.cmd.Parameters.AddWithValue("@p5", homepage.Label2user.Text)
                        connection.cmd.Parameters.AddWithValue("@p6", homepage.lbltime.Text)
                        connection.cmd.Parameters.AddWithValue("@p7", homepage.DATETIMEPIKER1today.Text)
                        connection.cmd.ExecuteNonQuery()
                        ' The grid row is removed only after all three commands succeed, so a
                        ' failure leaves the row listed.
                        DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                ' Leaving here keeps sample mode from falling into the registration path below.
                Exit Sub
            End If

            Try
                ' The same in-patient check that Button3 runs for each row, here applied to the
                ' current row only.
                connection.cmd = New OleDb.OleDbCommand("select regnoipd from ipdservice where regnoipd=? and regbillno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regnoipd", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("@regbillno", DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If connection.reader(0) = DataGridView1registrationrpt.CurrentRow.Cells(1).Value Then
                        MsgBox(" <- Sorry No Delete Becouse Patient Shift In ' IPD/DISCHARGE ' ->" & DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                        connection.reader.Close()
                        Exit Sub
                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try


            ' Confirmation is asked only after the in-patient check found no match.
            If MsgBox("DO YOU TO - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Try
                    connection.cmd = New OleDb.OleDbCommand("delete from  registration where regid=? and regbillno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regid", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                    connection.cmd.Parameters.AddWithValue("@regbillno", DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                    connection.cmd.ExecuteNonQuery()
                    ' The action is DELETE rather than DELETE ALL, which tells single deletions
                    ' apart from batch ones in the log.
                    connection.cmd = New OleDb.OleDbCommand("insert into userwork values('REG','DELETE',?,?,?,?,0,?,?,?)", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@p1", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                    connection.cmd.Parameters.AddWithValue("@p2", homepage.DATETIMEPIKER1today.Text)
                    connection.cmd.Parameters.AddWithValue("@p3", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                    connection.cmd.Parameters.AddWithValue("@p4", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(3).Value))
                    connection.cmd.Parameters.AddWithValue("@p5", homepage.Label2user.Text)
                    connection.cmd.Parameters.AddWithValue("@p6", homepage.lbltime.Text)
                    connection.cmd.Parameters.AddWithValue("@p7", homepage.DATETIMEPIKER1today.Text)
                    connection.cmd.ExecuteNonQuery()

                    ' Reached only if both the delete and the log insert succeeded.
                    DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Switches the mode flag so later deletes target sampleentry and sampledetails.
        lbldeletetype.Text = "SAMPLE"
        DataGridView1registrationrpt.Rows.Clear()
        DataGridView1registrationrpt.Columns(0).Width = 121
        DataGridView1registrationrpt.Columns(1).Width = 121
        DataGridView1registrationrpt.Columns(3).Width = 121
        DataGridView1registrationrpt.Columns(4).Width = 121
        DataGridView1registrationrpt.Columns(5).Width = 121
        DataGridView1registrationrpt.Columns(0).HeaderText = "Date"
        ' In sample mode, cell 1 holds idno and cell 2 holds the patient's registration number.
        DataGridView1registrationrpt.Columns(1).HeaderText = "idno"
        DataGridView1registrationrpt.Columns(2).HeaderText = "Reg No"
        DataGridView1registrationrpt.Columns(3).HeaderText = "NAME ......"
        DataGridView1registrationrpt.Columns(4).HeaderText = "-"
        DataGridView1registrationrpt.Columns(5).HeaderText = "One By One delete"
        DataGridView1registrationrpt.Rows.Clear()
        ' Uses the same month-day-year # literal and inclusive BETWEEN as the registration list,
        ' filtered on receivedate.
        connection.cmd = New OleDb.OleDbCommand("select receivedate,idno,patientregno,paitentname from sampleentry where receivedate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            ' Cells 0 to 3 receive receivedate, idno, patientregno and paitentname, the layout the
            ' sample delete paths read.
            DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3))
        End While
        connection.reader.Close()
    End Sub


End Class
