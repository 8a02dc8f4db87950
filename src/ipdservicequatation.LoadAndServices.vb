' Runs an inpatient service quotation form backed by an OleDb database, using the shared cmd,
' reader and cnt objects for every query. On load it proposes the next registration and IPD
' numbers, fills the patient grid and lookup lists, and reads setup flags. When a service is
' picked, its charge is looked up in several master tables in turn. Enter in the service box fills
' its group and source, then moves focus to the auto-increase or doctor box. The amount is kept
' equal to charge times quantity whenever either box changes. Each query's reader is closed before
' the next command runs on the same connection.
Imports System.Data.OleDb

Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 1 on load only when ipdservicesetup.ipdautoincdays is 1; otherwise 0, which is also
    ''' its value if that table has no rows. The Enter handler uses it to pick the next focused
    ''' control.
    ''' </summary>
    Dim autoincrease As Decimal

    Private Sub ipdservice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5date.Hide()
        ComboBox3.Enabled = False
        Label41.Text = "IPD"
        cmbrednoedit.Enabled = False
        PictureBox1.Hide()
        chkreg.Checked = True
        chkroom.Checked = True
        chksample.Checked = True
        CheckBox3.Checked = True
        Label27.Hide()
        cmbregno.Select()
        GroupBox2.Hide()
        chkreg.Hide()
        chkroom.Hide()
        chksample.Hide()
        CheckBox3.Hide()
        CheckBox4.Hide()
        CheckBox6.Hide()
        CheckBox7.Hide()
        CheckBox8.Hide()
        Try
            ' MAX over an empty table returns NULL, so the first number becomes 1; with a highest
            ' regid of 41 the box shows 42.
            cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtregno.Text = 1
                Else
                    txtregno.Text = reader(0)
                End If
            Loop
            reader.Close()
            ' Adding 1 inside or outside MAX gives the same result, and an empty table again
            ' yields NULL and falls back to 1.
            cmd = New OleDbCommand("select max(ipdno+1) from ipdbillquatation", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtipdno.Text = 1
                Else
                    txtipdno.Text = reader(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select distinct regnoipd from ipdbillquatation order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbrednoedit.Items.Add(reader(0))
            Loop
            reader.Close()

            ' Dates are formatted as MM-dd-yyyy between # signs to form date literals; the range
            ' runs from the homepage's DateTimePicker3to value to its DATETIMEPIKER1today value,
            ' inclusive.
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select distinct regid from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbregno.Items.Add(reader(0))
            Loop
            reader.Close()

            ' Service names come from six tables in turn; testname, diagnosticname, roomname and
            ' both doctor tables give the name in column 1, servicename in column 0.
            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
                ' Overwritten on each row, so txtno ends up with column 0 of the last
                ' diagnosticname row read, or keeps its old text if the table is empty.
                txtno.Text = reader(0)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbdoctorcons.Items.Add(reader(1))
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbdoctorcons.Items.Add(reader(1))
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select distinct diagnosticgroup from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ComboBox3.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select ipdnewreg from settingoption", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' If settingoption holds several rows the last one decides the check state; with
                ' no rows CheckBox7 keeps the True set above.
                If reader(0) = "Y" Then
                    CheckBox7.Checked = True
                Else
                    CheckBox7.Checked = False
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select ipdautoincdays from ipdservicesetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader(0) = 1 Then
                    autoincrease = 1
                    cmbautoincrease.Enabled = True
                Else
                    autoincrease = 0
                    cmbautoincrease.Enabled = False
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='IPDSERVICE'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                cmbformatname.Items.Add(reader(0))
            Loop
            reader.Close()

            ' Disabled after the setting has been read so the user cannot override the configured
            ' value.
            CheckBox7.Enabled = False
            txtipdno.Enabled = True
        Catch ex As Exception
            ' Any failure shows the message and skips every query after the failing one, so later
            ' lists may be left partly filled.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbipdno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbservicename_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbservicename.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            Dim i As New inventoryproductlistipd
            AddOwnedForm(i)
            i.Show()
            ' Binds the grid to the stockentry table of the shared dataset ds; the form is owned
            ' by this one, so it stays in front of it.
            i.DataGridView1.DataSource = ds.Tables("stockentry")
            i.DataGridView1.Columns(0).Width = 500
            sign = 0
        End If

        If e.KeyCode = Keys.Enter Then
            txtservicename.Text = cmbservicename.Text
            ' The four lookups run in a fixed order: diagnosticname, testname, roomname,
            ' productname. Each match overwrites the group and source label, so a name present in
            ' more than one table ends with the values of the later table.
            cmd = New OleDbCommand("select diagnosticgroup,tex from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' A diagnostic row with a null group sets the group to "-" and tax to 0 but leaves
                ' TextBox2 unchanged. Tax is set only here, so a service found in another table
                ' keeps the previous tax value.
                If IsDBNull(reader(0)) = True Then
                    txtservicegroup.Text = "-"
                    txttaxper.Text = 0
                Else
                    txtservicegroup.Text = reader(0)
                    txttaxper.Text = reader(1)
                    TextBox2.Text = "Master Entry -> Diagnostic/Treatment"
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader(0)
                    TextBox2.Text = "Master Entry -> Test Name"
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader(0)
                    TextBox2.Text = "Master Entry -> Room Name"
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select groupname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader(0)
                    TextBox2.Text = "Master Entry -> Medicine Name"
                End If
            Loop
            reader.Close()
            ' With auto-increase on, focus goes to cmbautoincrease preset to "N"; otherwise
            ' straight to the doctor box.
            If autoincrease = 1 Then
                cmbautoincrease.Select()
                cmbautoincrease.Text = "N"
            Else
                cmbdoctorcons.Select()
            End If
        End If

        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(quickmasterentry)
            quickmasterentry.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            ' Rebuilds the service list from the same tables as on load, so names added through
            ' the F3 quick entry form appear.
            cmbservicename.Items.Clear()
            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
                txtno.Text = reader(0)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' cmbdoctorcons is not cleared here, so the Contains check keeps repeated F5
                ' presses from duplicating consultant names. Doctors from doctornameentry are
                ' added to the service list only, and without the sort used on load.
                If Not cmbdoctorcons.Items.Contains(reader(1)) Then cmbdoctorcons.Items.Add(reader(1))
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbservicename.Items.Add(reader(1))
            Loop
            reader.Close()
        End If
    End Sub

    Private Sub cmbservicename_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbservicename.SelectedIndexChanged
        Try

            ' Resetting to 0 first means a name found in no table leaves a charge of 0 rather than
            ' the previous service's charge.
            txtcharge.Text = 0
            ' Charges are read from diagnosticname column 5, servicename column 1, testname column
            ' 5, roomname column 5 and doctornameentry.doctorfee, in that order; each match
            ' overwrites txtcharge, so the last matching table wins.
            cmd = New OleDbCommand("select * from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtcharge.Text = reader(5)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from servicename where servicename=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtcharge.Text = reader(1)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtcharge.Text = reader(5)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select * from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtcharge.Text = reader(5)
                ' Room and doctor matches also set the doctor box to a fixed label, overwriting
                ' whatever doctor was chosen.
                cmbdoctorcons.Text = "Bed_Allow_Direcet"
            Loop
            reader.Close()
            cmd = New OleDbCommand("select doctorfee from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtcharge.Text = reader(0)
                cmbdoctorcons.Text = "Doctor Fee"
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab, moving focus to the next control in tab order.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcharge.TextChanged
        ' Every change to txtcharge, including ones made by the lookup above, recomputes the
        ' amount. Val reads leading digits and gives 0 for empty or non-numeric text, so a charge
        ' of 250 and a quantity of 3 give 750, and an empty quantity gives 0.
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        ' Same formula as the charge handler, so the amount stays current whichever of the two
        ' boxes is edited last.
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub
End Class
