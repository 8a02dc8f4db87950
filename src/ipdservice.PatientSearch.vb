' Patient lookup and service helpers for the ipdservice form. Three text boxes each run a LIKE
' search over the registration table and refill DataGridView2 as the user types. Other handlers
' fill the service and group combo boxes from several lookup tables, write service groups back to
' the ipdservice table, show or hide option controls, and build a WhatsApp dues reminder. Every
' database step reuses the shared cmd and reader objects on the connection cnt, keeping one reader
' open at a time and closing it before the next command runs.
Imports System.Data.OleDb
Partial Public Class ipdservice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke. It clears DataGridView2 first so results never mix with an earlier
    ''' search, then adds one row per match with regid, patient name, mobile and manual reg no in
    ''' that column order.
    ''' </summary>
    Private Sub txtpatientfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientfind.TextChanged
        Try
            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where namepatient like ? order by regid asc", cnt)
            ' The text is wrapped in % wildcards, so typing "ab" searches for "%ab%" and matches
            ' any name containing ab anywhere. An emptied box gives "%%", which lists every row
            ' whose name is not null. The OleDb ? placeholder is bound by position, so the
            ' parameter name is only a label.
            cmd.Parameters.AddWithValue("@namepatient", "%" & txtpatientfind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))

            End While
            ' Closing the reader frees the shared connection for the next query, which may come
            ' from another handler on the next keystroke.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same search as the patient name box but matched against mob1, so a partial number such as
    ''' "987" finds every mobile containing those digits.
    ''' </summary>
    Private Sub txtmobnofind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobnofind.TextChanged
        Try
            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where mob1 like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@mob1", "%" & txtmobnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))


            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again over manualregno. All three search boxes share DataGridView2, so the box
    ''' edited last decides what the grid shows.
    ''' </summary>
    Private Sub txtmanualregnofind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmanualregnofind.TextChanged
        Try
            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where manualregno like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@manualregno", "%" & txtmanualregnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True

                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    
    
    ''' <summary>
    ''' For every row of DataGridView1ipd, cell 0 holds the service name and cell 11 receives its
    ''' group, which is looked up in three tables in turn and then saved.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1 Step +1

            ' Lookups run diagnosticname, then testname, then roomname, and each match overwrites
            ' cell 11. A name found in several tables therefore ends with the roomname value. A
            ' null column writes "-", and a name found nowhere leaves cell 11 as it was.
            cmd = New OleDbCommand("select diagnosticgroup from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("@diagnosticname", Convert.ToString(DataGridView1ipd.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1ipd.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("@roomname", Convert.ToString(DataGridView1ipd.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView1ipd.Rows(i).Cells(11).Value = "-"
                Else
                    DataGridView1ipd.Rows(i).Cells(11).Value = reader.Item(0)
                End If
            End While
            reader.Close()


            ' The update matches on servicename, so every ipdservice record with that name gets
            ' the same group, not only one record.
            cmd = New OleDbCommand("update ipdservice set servicegroup=? where servicename=?", cnt)
            cmd.Parameters.AddWithValue("@servicegroup", Convert.ToString(DataGridView1ipd.Rows(i).Cells(11).Value))
            cmd.Parameters.AddWithValue("@servicename", Convert.ToString(DataGridView1ipd.Rows(i).Cells(0).Value))
            cmd.ExecuteNonQuery()
        Next

        ' ipdserviceedit runs only after the loop has written all rows.
        ipdserviceedit()
        MsgBox("<-- Service -->")


    End Sub

    Private Sub datetimepickerservicedt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepickerservicedt.KeyDown
        ' Enter moves focus on to the service name combo so entry can continue from the keyboard.
        If e.KeyCode = Keys.Enter Then
            cmbservicename.Select()
        Else
        End If
    End Sub
    Private Sub datetimepickerservicedt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepickerservicedt.ValueChanged


    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        ' When checked, ComboBox3 is enabled and filled with the distinct group values of four
        ' tables. Each query is distinct within its own table only, so a group name used in two
        ' tables is listed twice.
        If CheckBox9.Checked = True Then
            ComboBox3.Enabled = True
            ComboBox3.Select()
            Try
                ComboBox3.Items.Clear()
                cmd = New OleDbCommand("select distinct diagnosticgroup from diagnosticname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct testgroup from testname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct roomremarks from roomname ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct groupname from productname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ComboBox3.Items.Add(reader(0))
                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        Else

            ' When unchecked, the service combo is rebuilt from scratch. Tables read with select *
            ' are indexed by column position, so the name comes from column 1 in testname,
            ' diagnosticname, roomname and the doctor table, but from column 0 in servicename.
            cmbservicename.Items.Clear()
            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()

            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbservicename.Items.Add(reader(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbservicename.Items.Add(reader(1))

                ' txtno is overwritten on each row, so after the loop it holds column 0 of the
                ' last diagnosticname row read, or keeps its old text when the table is empty.
                txtno.Text = reader(0)
            End While
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()


            cmbdoctorcons.Items.Clear()
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' cmbdoctorcons is cleared above, so each uncheck rebuilds the doctor names.
                cmbdoctorcons.Items.Add(reader(1))
                ' Doctor names are also offered as services, so they can be chosen in
                ' cmbservicename alongside tests, rooms and products.
                cmbservicename.Items.Add(reader(1))
            End While
            reader.Close()


            cmd = New OleDbCommand("select productname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbservicename.Items.Add(reader(0))

            End While
            reader.Close()
        End If

    End Sub


    Private Sub chksample_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chksample.CheckedChanged
      
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       

    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        ' Unchecking hides eight option check boxes and checking shows the same eight again.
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
    ''' The mobile text is trimmed before escaping, so stray spaces do not reach the phone
    ''' parameter. Process.Start hands the finished URL to the system, which opens it in the default
    ''' browser or registered app.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The mobile number, parent name, reg no, dues and homepage company label are joined into
        ' the message text, URL-encoded.
        Process.Start("https://api.whatsapp.com/send?phone=91" & Uri.EscapeDataString(txtmobileno.Text.Trim()) & "&text=Hi%20%20%20" & Uri.EscapeDataString("Dear Sir : " & txtparentname.Text & " ,Reg No : " & cmbregno.Text & " ,Your Dues Amt : " & txtdues.Text & " ,Please Clear Dues Amt And Take Smooth Service , Reguard : " & homepage.Labelcompany.Text) & "%20%F0%9F%91%8B")
    End Sub

    Private Sub cmbformatname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbformatname.SelectedIndexChanged
        ' The date group box is shown only when the selected format name is exactly
        ' ipdservice_date_group; any other choice hides it.
        If cmbformatname.Text = "ipdservice_date_group" Then
            GroupBox5date.Show()
        Else
            GroupBox5date.Hide()
        End If
      
    End Sub

End Class
