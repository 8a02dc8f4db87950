' Handlers on the IPD service entry form that link services to their groups and send a dues
' reminder. One button walks the service grid and looks up each service's group in the diagnostic,
' test and room tables. It then writes that group back to ipdservice. A checkbox switches between
' filling a group list and rebuilding the service and doctor lists. All database work goes through
' the form's shared cmd, reader and cnt, so each reader is closed before the next command reuses
' the connection. Another button opens a WhatsApp link with a prefilled message.
Imports System.Data.OleDb
Partial Public Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim strline As Integer = 0

        ' Walks every grid row from index 0 to the last, treating cell 0 as the service name and
        ' cell 11 as its group.
        For j = strline To DataGridView1ipd.Rows.Count - 1


            ' Three lookups run in order on the same name, and each match overwrites cell 11, so a
            ' room remark beats a test value, which beats a diagnostic group. If a query returns
            ' several rows, the last one read wins, and a null value becomes "-".
            cmd = New OleDbCommand("select diagnosticgroup from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    DataGridView1ipd.Rows(j).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(j).Cells(11).Value = reader.Item(0)
                End If


            End While
            reader.Close()
            cmd = New OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    DataGridView1ipd.Rows(j).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(j).Cells(11).Value = reader.Item(0)
                End If

            End While
            reader.Close()

            cmd = New OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    DataGridView1ipd.Rows(j).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(j).Cells(11).Value = reader.Item(0)
                End If


            End While
            reader.Close()


            ' When no table matched, cell 11 keeps what it already held, and an empty cell is
            ' written as an empty string because Convert.ToString of Nothing returns an empty
            ' string. OleDb parameters are positional, so the group must be added before the name
            ' to fill the two ? marks in order.
            cmd = New OleDbCommand("update ipdservice set servicegroup=? where servicename=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(11).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(0).Value))
            cmd.ExecuteNonQuery()


        Next

        ' Shown once, after every row has been updated.
        MsgBox("<-- Service -->")
    End Sub

    Private Sub datetimepickerservicedt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepickerservicedt.KeyDown
        ' Enter moves focus straight to the service combo; other keys are ignored.
        If e.KeyCode = Keys.Enter Then
            cmbservicename.Select()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Empty handler; changing the date triggers nothing here.
    ''' </summary>
    Private Sub datetimepickerservicedt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepickerservicedt.ValueChanged

    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        ' Checked enables ComboBox3 and refills it with group names.
        If CheckBox9.Checked = True Then

            ComboBox3.Enabled = True
            ComboBox3.Select()

            Try

                ' Clearing first stops repeated checks from appending. DISTINCT applies per query
                ' only, so a name found in two tables is listed twice.
                ComboBox3.Items.Clear()
                cmd = New OleDbCommand("select distinct diagnosticgroup from diagnosticname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    ComboBox3.Items.Add(reader.Item(0))

                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct testgroup from testname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    ComboBox3.Items.Add(reader.Item(0))

                End While
                reader.Close()


                cmd = New OleDbCommand("select distinct roomremarks from roomname ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    ComboBox3.Items.Add(reader.Item(0))

                End While
                reader.Close()


                cmd = New OleDbCommand("select distinct groupname from productname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    ComboBox3.Items.Add(reader.Item(0))

                End While
                reader.Close()


            Catch ex As Exception
                ' Any failing query shows its message; items added before the failure stay in the
                ' list.
                MsgBox(ex.Message)
            End Try

        Else

            ' Unchecked rebuilds the service list from six sources; ComboBox3 is left as it was.
            cmbservicename.Items.Clear()

            ' The name is column 1 here, but column 0 for servicename below.
            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read


                cmbservicename.Items.Add(reader.Item(1))


            End While
            reader.Close()


            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            While reader.Read


                cmbservicename.Items.Add(reader.Item(0))


            End While
            reader.Close()

            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read


                cmbservicename.Items.Add(reader.Item(1))
                ' Overwritten on each row, so txtno ends with column 0 of the last diagnosticname
                ' row read, or stays unchanged if the table is empty.
                txtno.Text = reader.Item(0)


            End While
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read


                cmbservicename.Items.Add(reader.Item(1))


            End While
            reader.Close()

            ' Doctor names fill the consultant list and are also added as services.
            cmbdoctorcons.Items.Clear()
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbdoctorcons.Items.Add(reader.Item(1))
                cmbservicename.Items.Add(reader.Item(1))


            End While
            reader.Close()

            cmd = New OleDbCommand("select productname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read


                cmbservicename.Items.Add(reader.Item(0))


            End While
            reader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Empty handler; toggling chksample does nothing here.
    ''' </summary>
    Private Sub chksample_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chksample.CheckedChanged

    End Sub


    ''' <summary>
    ''' With no Handles clause, this declaration attaches to no event; Button8.Click is handled by
    ''' Button8_Click_1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' Unchecked hides the same eight option checkboxes that checked shows.
        If CheckBox10.Checked = False Then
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

    ''' <summary>
    ''' The phone value is "91" followed by the escaped mobile text, so "12345" gives phone=9112345.
    ''' The percent-encoded suffix is appended after escaping, so it reaches the URL as written
    ''' rather than being encoded twice.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Opening the URL through Process.Start uses the default browser. The field values are
        ' URL-encoded, and the company name shown on homepage is used to sign the message.
        System.Diagnostics.Process.Start("https://api.whatsapp.com/send?phone=91" & Uri.EscapeDataString(txtmobileno.Text) & "&text=" & Uri.EscapeDataString("Hi   " & "Dear Sir : " & txtparentname.Text & " ," & "Reg No : " & cmbregno.Text & " ," & "Your Dues Amt : " & txtdues.Text & " ," & "Please Clear Dues Amt And Take Smooth Service , " & "Reguard : " & homepage.Labelcompany.Text) & "%20%F0%9F%91%8B")

    End Sub
End Class
