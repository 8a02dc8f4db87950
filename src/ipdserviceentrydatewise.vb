' A data-entry form for hospital inpatient services that loads its pick lists from an OleDb
' database and drives entry mostly from the keyboard. On load it hides and presets several
' controls and proposes the next registration and IPD numbers as the stored maximum plus one. It
' then fills the registration grid and combo for the date range set on homepage, and fills the
' service-name list from several master tables. Enter on a service name looks it up in four tables
' to fill its group and source label, and charge times quantity keeps the amount current. Every
' query reuses the same cmd and reader variables, and each reader is closed before the next
' command runs.
Imports System.Data.OleDb

Partial Public Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtservicename As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtascno As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents lbladmittime As System.Windows.Forms.Label

    Dim ipdreceamt As Decimal

    ''' <summary>
    ''' Enter runs ipdserviceshow for the chosen registration and then moves focus to the service
    ''' name; Escape closes the form only after a Yes to the confirmation box.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ipdserviceshow()

            Me.cmbservicename.Select()

        End If

        If e.KeyCode = Keys.Escape Then
            If MsgBox("<<---- DO YOU WANT TO CLOSE ---->>", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same ipdserviceshow as Enter does, so choosing an item from the list and then
    ''' pressing Enter runs it twice.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        ipdserviceshow()
    End Sub
    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so Enter moves to the next control in tab order; the
    ''' age and doctor handlers below do the same.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    Private Sub txtage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub cmbdoctor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctorcons.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbdoctor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctorcons.SelectedIndexChanged

    End Sub

    Private Sub ipdservice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub

    ''' <summary>
    ''' The check boxes are set checked before they are hidden, so their states still hold although
    ''' the user can no longer change them.
    ''' </summary>
    Private Sub ipdservice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox3.Enabled = False
        Label34.Text = "IPD"

        Me.cmbrednoedit.Enabled = False
        Me.PictureBox1.Hide()
        Me.chkreg.Checked = True
        Me.chkroom.Checked = True
        Me.chksample.Checked = True
        Me.CheckBox3.Checked = True
        Me.DataGridView3testwise.Hide()
        Me.Label27.Hide()
        Me.Label26.Hide()
        Me.cmbregno.Select()

        Me.GroupBox2.Hide()
        Me.chkreg.Hide()
        Me.chkroom.Hide()
        Me.chksample.Hide()
        Me.CheckBox3.Hide()
        Me.CheckBox4.Hide()
        Me.CheckBox6.Hide()
        Me.CheckBox7.Hide()
        Me.CheckBox8.Hide()
        Try
            ' The aggregate returns exactly one row, so the loop body runs once; an empty table
            ' gives NULL and the number starts at 1, otherwise a maximum regid of 41 proposes 42.
            cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtregno.Text = 1
                Else
                    txtregno.Text = reader.Item(0)
                End If
            End While
            reader.Close()


            ' Adding 1 inside MAX gives the same result as adding it outside; an empty ipdservice
            ' table still yields one NULL row, so the number starts at 1.
            cmd = New OleDbCommand("select max(ipdno+1) from ipdservice", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtipdno.Text = 1
                Else
                    txtipdno.Text = reader.Item(0)
                End If


            End While
            reader.Close()

            ' Lists each registration number that already has IPD service rows, in ascending
            ' order, for the edit combo, which stays disabled.
            cmd = New OleDbCommand("select distinct regnoipd from ipdservice order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrednoedit.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Dates go in as month-first literals inside # delimiters, so Access reads them the
            ' same way whatever the PC's locale; the range runs from homepage's DateTimePicker3to
            ' to DATETIMEPIKER1today inclusive.
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where regdate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by regid asc", cnt)

            reader = cmd.ExecuteReader
            While reader.Read

                ' The grid cells are filled by position: regid, patient name, mob1, manualregno.
                DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct regid from registration where regdate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add(reader.Item(0))
            End While
            reader.Close()


            ' Each master table is read by column ordinal (1 for testname, 0 for servicename), so
            ' reordering a table's columns changes which value lands in the list.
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
                ' txtno is overwritten on every row and ends with column 0 of the last row read;
                ' an empty table leaves it unchanged.
                txtno.Text = reader.Item(0)


            End While
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbservicename.Items.Add(reader.Item(1))

            End While
            reader.Close()

            ' Doctor names go into both the consultant combo and the service list, so a consultant
            ' can also be picked as a service.
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctorcons.Items.Add(reader.Item(1))
                cmbservicename.Items.Add(reader.Item(1))
            End While
            reader.Close()




            ' Diagnostic groups fill ComboBox3, which was disabled at the top of Load.
            cmd = New OleDbCommand("select distinct diagnosticgroup from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox3.Items.Add(reader.Item(0))

            End While
            reader.Close()
            ' A value of "Y" checks CheckBox7 and any other value unchecks it; with several rows
            ' the last one wins, and with none the box keeps its state. The box is then disabled,
            ' so it only shows the stored setting.
            cmd = New OleDbCommand("select ipdnewreg from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "Y" Then
                    CheckBox7.Checked = True
                Else
                    CheckBox7.Checked = False
                End If
            End While
            reader.Close()
            CheckBox7.Enabled = False

        Catch ex As Exception
            ' Closing a reader left open lets later commands run on the connection; a failure also
            ' skips every load after it, so the lists can end up only partly filled.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmbipdno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub cmbservicename_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbservicename.KeyDown

        ' Shift opens a product list owned by this form, bound to the stockentry table of ds,
        ' widens its first column to 500 and resets sign to 0.
        If e.KeyCode = Keys.ShiftKey Then
            Dim obj11 As New inventoryproductlistipd
            Me.AddOwnedForm(obj11)
            obj11.Show()
            obj11.DataGridView1.DataSource = ds.Tables("stockentry")
            obj11.DataGridView1.Columns(0).Width = 500
            sign = 0
        End If
        If e.KeyCode = Keys.Enter Then
            ' The name is looked up in diagnosticname, testname, roomname and productname in that
            ' order. Each matching row overwrites the group box, so the last table with a match
            ' decides the group and source label. A NULL group gives "-" but leaves TextBox2 as it
            ' was, and a name found nowhere leaves both fields as the previous lookup left them.
            txtservicename.Text = cmbservicename.Text
            cmd = New OleDbCommand("select diagnosticgroup from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"

                Else
                    txtservicegroup.Text = reader.Item(0)
                    Me.TextBox2.Text = "Master Entry -> Diagnostic/Treatment"

                End If

            End While
            reader.Close()

            cmd = New OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"

                Else
                    txtservicegroup.Text = reader.Item(0)
                    Me.TextBox2.Text = "Master Entry -> Test Name"

                End If

            End While
            reader.Close()


            cmd = New OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"

                Else
                    txtservicegroup.Text = reader.Item(0)
                    Me.TextBox2.Text = "Master Entry -> Room Name"

                End If

            End While
            reader.Close()

            cmd = New OleDbCommand("select groupname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"

                Else
                    txtservicegroup.Text = reader.Item(0)
                    Me.TextBox2.Text = "Master Entry -> Medicine Name"

                End If

            End While
            reader.Close()


            ' Focus moves on only after all four lookups have finished.
            Windows.Forms.SendKeys.Send("{tab}")


        End If

        ' F3 shows the quick master entry form, owned by this one, so that new master records can
        ' be added without leaving the screen.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(quickmasterentry)
            quickmasterentry.Show()

        End If
        ' F5 clears both lists and reloads them from the same tables and columns as Load, so
        ' entries added since the form opened appear. ComboBox3 and the registration lists are not
        ' reloaded, and unlike Load this runs outside a Try block.
        If e.KeyCode = Keys.F5 Then
            cmbservicename.Items.Clear()
            cmbdoctorcons.Items.Clear()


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
                txtno.Text = reader.Item(0)
            End While
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbservicename.Items.Add(reader.Item(1))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctorcons.Items.Add(reader.Item(1))
                cmbservicename.Items.Add(reader.Item(1))
            End While
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the amount, charge and quantity boxes, so Enter steps through them in tab
    ''' order.
    ''' </summary>
    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown, txtcharge.KeyDown, txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcharge.TextChanged, txtqty.TextChanged
        ' Val reads the leading number and treats non-numeric text as 0: charge "150" with qty "3"
        ' gives 450, and "12abc" counts as 12. Because both boxes raise this event, the amount
        ' always follows the latest edit to either one.
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub
End Class
