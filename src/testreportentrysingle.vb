' Drives a form for entering a single patient's test report, backed by an OleDb database. On load
' it fills the referring-doctor, sample-number, test-group, bank, person and collection-centre
' lists. It then reads display settings and the current user's lock flags to show, hide or disable
' fields and buttons. Every query reuses the shared cmd and reader, closing each reader before the
' next command opens, so the queries run strictly one after another on the same connection.
' Pressing Enter moves focus from field to field and marks the active one yellow, and clicking a
' test group lists its tests in the parameter grid.
Imports System.Data.OleDb
Partial Public Class testreportentrysingle
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsampleentryno As System.Windows.Forms.ComboBox
    Friend WithEvents datetimepicker1collectiondate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtpatientname As System.Windows.Forms.TextBox
    Friend WithEvents cmbtitle As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1reportdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1group As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents cmbperson As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2parameter As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1username As System.Windows.Forms.DataGridView
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents checkbox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcollectioncenter As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbpatienttype As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbregno As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtpkg As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblcollectiontime As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblreporttime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3receivedate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4rectime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtpatientemtail As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label

    ''' <summary>
    ''' Holds the pathoautoopentestreport value from settingoption as read on load; if the settings
    ''' table has several rows, the last row read wins.
    ''' </summary>
    Dim autotestformon As Decimal
    ''' <summary>
    ''' Set to 1 when the user's lockdatesamplevourec flag is 1 and to 0 otherwise, matching the
    ''' disabled state of the collection, report and receive date pickers.
    ''' </summary>
    Dim locksaledate As Decimal

    ''' <summary>
    ''' Sets the starting layout first, then runs two separate Try blocks, so a failure while
    ''' loading lists does not stop the user lock flags from being applied. CheckBox1 starts
    ''' checked, so Timer1_Tick keeps writing the live time into the disabled collection time
    ''' picker.
    ''' </summary>
    Private Sub testreportentrysingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5.Hide()
        CheckBox1.Checked = True
        lblcollectiontime.Enabled = False
        txtpkg.Text = "-"

        Button6.Hide()
        Label21.Hide()
        ComboBox1.Hide()
        DataGridView1.Hide()
        GroupBox7.Enabled = False
        btnupdate.Hide()
        TextBox2.Enabled = True
        checkbox2.Checked = False
        DataGridView2parameter.Hide()
        cmbsampleentryno.Enabled = False
        GroupBox6.Hide()
        cmbregno.Enabled = False
        DataGridView1username.Hide()

        Try
            ' Each doctor name is added as an item and also written to Text, so after the loop the
            ' box shows the last doctor read; with no rows its text is left unchanged.
            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader(1))
                cmbrefby.Text = reader(1)
            End While
            reader.Close()

            ' Proposes the next sample number as the highest idno plus one, for example 42 when
            ' idnos run up to 41. MAX over an empty table returns NULL, which is turned into 1.
            cmd = New OleDbCommand("select max(idno)+1 from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbsampleentryno.Text = 1
                Else
                    cmbsampleentryno.Text = reader(0)
                End If
            End While
            reader.Close()

            ' Lists the existing sample numbers newest first; the text set above stays as the
            ' proposed new number.
            cmd = New OleDbCommand("select distinct idno from sampleentry order by idno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbsampleentryno.Items.Add(reader(0))
            End While
            reader.Close()


            ' Cleared before filling, so the grid holds only the groups read by this query.
            DataGridView1group.Rows.Clear()

            cmd = New OleDbCommand("select groupname from testgroupname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1group.Rows.Add(reader(0))
            End While
            reader.Close()


            ' Accounts in the BANK group feed the other-payment-type list, and accounts in the
            ' PERSON group feed the collection-person list, both from the same accountnameentry
            ' table.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbotherpaytype.Items.Add(reader(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbperson.Items.Add(reader(0))
            End While
            reader.Close()

            ' For each show/hide setting, a value of 1 hides the field and its label, and any
            ' other value shows and enables them.
            cmd = New OleDbCommand("select pathoautoopentestreport,collectionpersonshowhide,emailidshowhide,dateofbirthshowhide,receivedateshowhide from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                autotestformon = reader(0)

                If reader(1) = 1 Then
                    Label11.Hide()
                    cmbperson.Hide()
                    cmbperson.Enabled = False
                Else
                    Label11.Show()
                    cmbperson.Show()
                    cmbperson.Enabled = True
                End If

                If reader(2) = 1 Then
                    Label13.Hide()
                    txtpatientemtail.Hide()
                    txtpatientemtail.Enabled = False
                Else
                    Label13.Show()
                    txtpatientemtail.Show()
                    txtpatientemtail.Enabled = True
                End If

                If reader(3) = 1 Then
                    Label10.Hide()
                    DateTimePicker2.Hide()
                    DateTimePicker2.Enabled = False
                Else
                    Label10.Show()
                    DateTimePicker2.Show()
                    DateTimePicker2.Enabled = True
                End If

                ' A value of 1 hides the whole receive block: receive date and time, collection
                ' centre and patient type. Only the receive date picker is also disabled; the
                ' other controls are just hidden.
                If reader(4) = 1 Then
                    Label5.Hide()
                    DateTimePicker3receivedate.Hide()
                    DateTimePicker3receivedate.Enabled = False
                    Label12.Hide()
                    DateTimePicker4rectime.Hide()
                    Label20.Hide()
                    cmbcollectioncenter.Hide()
                    Label19.Hide()
                    cmbpatienttype.Hide()
                Else
                    Label5.Show()
                    DateTimePicker3receivedate.Show()
                    DateTimePicker3receivedate.Enabled = True
                    Label12.Show()
                    DateTimePicker4rectime.Show()
                    Label20.Show()
                    cmbcollectioncenter.Show()
                    Label19.Show()
                    cmbpatienttype.Show()
                End If
            End While
            reader.Close()

            ' Puts the default title into the title box; if there are several setup rows, the last
            ' one read wins.
            cmd = New OleDbCommand("select defulttitle from registrationsetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtitle.Text = reader(0)
            End While
            reader.Close()

            cmd = New OleDbCommand("select areaname from headqtr ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbcollectioncenter.Items.Add(reader(0))
            End While
            reader.Close()

        Catch ex As Exception
            ' Closes a reader left open by the failing query, so the next Try block can open a new
            ' reader on the same connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        Try

            ' Looks up permissions by the name shown on the main form's user label. OleDb binds ?
            ' placeholders by position, so the @username name has no effect and only the order of
            ' parameters matters.
            cmd = New OleDbCommand("select samplenew,sampleupdate,sampledel,lockdatesamplevourec,sampleratelock from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", lanviniapathoerp.lblusernamepatho.Text)
            reader = cmd.ExecuteReader

            ' If the user has no userlock row, this loop never runs, so the buttons and pickers
            ' keep their designer states and locksaledate stays 0.
            While reader.Read

                'admin lock

                If reader(0) = 1 Then
                    btnsave.Enabled = False
                Else
                    btnsave.Enabled = True
                End If

                ' The update and delete locks also write a visible marker into Label35 and
                ' Label34; "--" means the action is unlocked.
                If reader(1) = 1 Then
                    btnupdate.Enabled = False
                    Label35.Text = "[  Update Lock  ]"
                Else
                    btnupdate.Enabled = True
                    Label35.Text = "--"
                End If

                If reader(2) = 1 Then
                    btndel.Enabled = False
                    Label34.Text = "[  Delete Lock  ]"
                Else
                    btndel.Enabled = True
                    Label34.Text = "--"
                End If

                ' A date lock disables all three date pickers, so this user cannot change the
                ' collection, report or receive dates.
                If reader(3) = 1 Then
                    locksaledate = 1
                    datetimepicker1collectiondate.Enabled = False
                    DateTimePicker1reportdate.Enabled = False
                    DateTimePicker3receivedate.Enabled = False
                Else
                    locksaledate = 0
                    datetimepicker1collectiondate.Enabled = True
                    DateTimePicker1reportdate.Enabled = True
                    DateTimePicker3receivedate.Enabled = True
                End If

                ' The sampleratelock flag enables or disables the user-name grid.
                If reader(4) = 1 Then
                    DataGridView1username.Enabled = False
                Else
                    DataGridView1username.Enabled = True
                End If

            End While
            reader.Close()

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Focus starts on the collection date, which is marked yellow in the same way as each
        ' field that takes focus in the Enter chain.
        datetimepicker1collectiondate.BackColor = Color.Yellow
        datetimepicker1collectiondate.Select()

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click


    End Sub

    ''' <summary>
    ''' Opens the title list as soon as the box gets focus, so a title can be picked straight from
    ''' the keyboard.
    ''' </summary>
    Private Sub txtname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtitle.GotFocus
        cmbtitle.DroppedDown = True
    End Sub

    ''' <summary>
    ''' On Enter, focus moves to the patient name and the yellow highlight passes from the title box
    ''' to the name box; other keys are left to the combo box.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtitle.BackColor = Color.White
            txtpatientname.BackColor = Color.Yellow
            txtpatientname.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Fills gender from the chosen title: Mr, Dr. and Md. give MALE; Miss, Ms and Mrs give FEMALE.
    ''' Any other title leaves gender as it was.
    ''' </summary>
    Private Sub txtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged
        If cmbtitle.Text = "Mr" Or cmbtitle.Text = "Dr." Or cmbtitle.Text = "Md." Then
            cmbgender.Text = "MALE"
        End If
        If cmbtitle.Text = "Miss" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Ms" Or cmbtitle.Text = "Mrs" Then
            cmbgender.Text = "FEMALE"
        End If
    End Sub

    ''' <summary>
    ''' On Enter, a single m or f, in either case, is expanded to MALE or FEMALE before focus moves
    ''' to the address box. Any other text, such as "Male", is kept as typed.
    ''' </summary>
    Private Sub cmbgender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbgender.Text = "m" Or cmbgender.Text = "M" Then
                cmbgender.Text = "MALE"
            End If

            If cmbgender.Text = "f" Or cmbgender.Text = "F" Then
                cmbgender.Text = "FEMALE"
            End If

            cmbgender.BackColor = Color.White
            txtaddress1.BackColor = Color.Yellow
            txtaddress1.Select()
        Else

        End If
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub


    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1group.CellClick

    End Sub


    ''' <summary>
    ''' Clicking a group's cell content shows the test panel and lists that group's tests
    ''' alphabetically. Each row starts with an "Add" cell, followed by the test name and the group
    ''' name. The grid is cleared first, so only the clicked group's tests appear.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1group.CellContentClick
        Try


            GroupBox5.Show()
            DataGridView2parameter.Rows.Clear()
            DataGridView2parameter.Show()
            cmd = New OleDbCommand("select testname,testgroupname from testnameerp where testgroupname=? order by testname asc", cnt)
            ' Takes the group name from the first cell of the grid's current row; Convert.ToString
            ' turns a null cell value into an empty string rather than failing.
            cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2parameter.Rows.Add("Add", reader(0), reader(1))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On each tick, the current time of day is written into the report time picker. It is written
    ''' into the collection time picker only while CheckBox1 is checked, so unchecking it freezes
    ''' the collection time at its last value.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (CheckBox1.Checked = True) Then
            lblcollectiontime.Text = TimeOfDay
        Else

        End If
        lblreporttime.Text = TimeOfDay
    End Sub

End Class
