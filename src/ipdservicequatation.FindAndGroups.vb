' Serves the search, lookup and grouping handlers of the IPD service quotation form. Text boxes
' run LIKE searches on registration into DataGridView2. A button tags each service row in
' DataGridView1ipd with a group and saves that group to ipdservice. Two checkboxes repopulate the
' group or service combo boxes, or show and hide option checkboxes. Every query uses the
' form-level cmd, reader and cnt, so each reader is closed before the next command runs on that
' connection.
Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    Private Sub txtmobnofind_TextChanged(sender As Object, e As EventArgs) Handles txtmobnofind.TextChanged
        Try

            ' Clearing first means each keystroke shows only the current matches, not an
            ' accumulating list.
            DataGridView2.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select regid,namepatient,mob1,manualregno from registration where mob1 like ? order by regid asc", cnt)
            ' The search text is wrapped in % on both sides, so it matches anywhere in the number:
            ' "98" finds "9812..." and "1298...". Empty text matches every row whose mob1 is not
            ' null.
            cmd.Parameters.AddWithValue("?", "%" & txtmobnofind.Text & "%")
            reader = cmd.ExecuteReader

            While reader.Read
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            ' The close is skipped if Read throws, because the Catch only shows the message.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtmanualregnofind_TextChanged(sender As Object, e As EventArgs) Handles txtmanualregnofind.TextChanged
        Try

            DataGridView2.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select regid,namepatient,mob1,manualregno from registration where manualregno like ? order by regid asc", cnt)
            ' Same substring match as the mobile search, applied to the manual registration
            ' number. Rows come back ordered by regid.
            cmd.Parameters.AddWithValue("?", "%" & txtmanualregnofind.Text & "%")
            reader = cmd.ExecuteReader

            While reader.Read
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' There is no Try here, so a database error stops the loop partway, after earlier rows
        ' have already been updated.
        For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select diagnosticgroup from diagnosticname where diagnosticname=?", cnt)
            ' Concatenating with "" turns an empty cell (Nothing) into an empty string, so the
            ' parameter is never Nothing.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    ' Cell 11 is written by three lookups in turn, and each match overwrites the
                    ' last. A name found in both diagnosticname and roomname ends up with the
                    ' roomremarks value. If no table matches, cell 11 keeps whatever it held
                    ' before.
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader(0)
                End If
            End While
            reader.Close()


            ' The column name nameofchech is used exactly as the table defines it.
            cmd = New OleDb.OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader(0)
                End If
            End While
            reader.Close()


            cmd = New OleDb.OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader(0)
                End If
            End While
            reader.Close()

            ' Every ipdservice row with this service name gets the group, which may be "-" or the
            ' cell's earlier value when no lookup matched.
            cmd = New OleDb.OleDbCommand("update ipdservice set servicegroup=? where servicename=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(11).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        MsgBox("<-- Service -->")
    End Sub

    Private Sub datetimepickerservicedt_KeyDown(sender As Object, e As KeyEventArgs) Handles datetimepickerservicedt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the service combo so entry can continue by keyboard.
            cmbservicename.Select()
        Else

        End If
    End Sub

    Private Sub datetimepickerservicedt_ValueChanged(sender As Object, e As EventArgs) Handles datetimepickerservicedt.ValueChanged

    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            ' ComboBox3 is enabled only while the box is checked. The unchecked branch does not
            ' disable it again.
            ComboBox3.Enabled = True
            ComboBox3.Select()
            Try
                ' DISTINCT applies per query, so the same group name found in two of the four
                ' tables is added twice.
                ComboBox3.Items.Clear()

                cmd = New OleDb.OleDbCommand("select distinct diagnosticgroup from diagnosticname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDb.OleDbCommand("select distinct testgroup from testname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDb.OleDbCommand("select distinct roomremarks from roomname ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDb.OleDbCommand("select distinct groupname from productname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' Unchecking rebuilds the service list from six sources. Only this combo is cleared,
            ' so cmbdoctorcons keeps its earlier items.
            cmbservicename.Items.Clear()
            cmd = New OleDb.OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column index 1 is taken from select *, so this depends on the table's column
                ' order rather than a named column.
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(0))
            End While
            reader.Close()


            cmd = New OleDb.OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))
                ' txtno is overwritten on every row, leaving the first column of the last
                ' diagnosticname row read.
                txtno.Text = reader(0)
            End While
            reader.Close()


            cmd = New OleDb.OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()


            cmd = New OleDb.OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The Contains check stops repeat checks from duplicating doctor names in
                ' cmbdoctorcons. The same names are still appended to cmbservicename each time.
                If Not cmbdoctorcons.Items.Contains(reader(1)) Then cmbdoctorcons.Items.Add(reader(1))
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select productname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(0))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub chksample_CheckedChanged(sender As Object, e As EventArgs) Handles chksample.CheckedChanged

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = False Then
            ' Unchecked hides these eight option checkboxes and checked shows them. Their Checked
            ' values are left unchanged either way.
            chkreg.Hide()
            chkroom.Hide()
            chksample.Hide()
            CheckBox3.Hide()
            CheckBox4.Hide()
            CheckBox6.Hide()
            CheckBox7.Hide()
            CheckBox8.Hide()
        Else
            chkreg.Show()
            chkroom.Show()
            chksample.Show()
            CheckBox3.Show()
            CheckBox4.Show()
            CheckBox6.Show()
            CheckBox7.Show()
            CheckBox8.Show()
        End If
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        ' Opens the WhatsApp send address through the shell with the mobile number and dues
        ' details joined in as raw text. The field text is not URL-encoded, so spaces and symbols
        ' in it pass through as typed.
        Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" + txtmobileno.Text + "'&text=Hi%20%20%20'Dear Sir : " + txtparentname.Text + " ,Reg No : " + cmbregno.Text + " ,Your Dues Amt : " + txtdues.Text + " ,Please Clear Dues Amt And Take Smooth Service , Reguard : " + homepage.Labelcompany.Text + "'%20%F0%9F%91%8B")
    End Sub

    Private Sub cmbformatname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbformatname.SelectedIndexChanged
        ' Only an exact match on this format name shows the date group box. Any other selection
        ' hides it.
        If cmbformatname.Text = "ipdservice_date_group" Then
            GroupBox5date.Show()
        Else
            GroupBox5date.Hide()
        End If
    End Sub
End Class
