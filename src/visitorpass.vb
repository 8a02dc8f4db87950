' The form records visitor passes for patients registered between two dates chosen on homepage,
' and lets an existing pass be reloaded, updated or deleted. On load it fills the registration
' list, proposes the next entry number and lists existing entry numbers, all through the shared
' connection.cmd and connection.reader objects, so each reader is closed before the next command
' runs. Picking a registration number while CheckBox3 is ticked copies patient and room details
' into the text boxes. Saving or updating writes sixteen values to visitorpass, then visitorprint
' rewrites reporta and shows printshow. Choosing an entry in ComboBox2 hides Button3 and shows
' Button5 and Button6, switching the form to edit mode.
Imports System.Data.OleDb

Public Class visitorpass

    Private Sub visitorpass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5.Hide()
        TextBox1.Text = DateTimePicker1regdate.Value.ToString("yyyy")

        ' The registration list stays locked until Enter on the entry date or CheckBox3 unlocks
        ' it; the registration date picker is never user-editable and is only filled from the
        ' database.
        cmbregno.Enabled = False
        DateTimePicker1regdate.Enabled = False

        RichTextBox1.Hide()
        ' Update and delete stay hidden until an existing entry is chosen in ComboBox2.
        Button5.Hide()
        Button6.Hide()

        Try

            ' Both dates are spliced into the SQL as #MM-dd-yyyy# literals, and BETWEEN includes
            ' both ends, so a patient registered on either boundary day is listed.
            connection.cmd = New Data.OleDb.OleDbCommand("select * from registration where regdate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by regid asc", connection.cnt)
            connection.reader = cmd.ExecuteReader
            While (reader.Read = True)
                ' The third column of each registration row is listed; the lookups at 89 and 107
                ' match the chosen text against regid and roombooking.regnumber.
                cmbregno.Items.Add(reader.Item(2))
            End While
            connection.reader.Close()

            ' MAX over an empty table yields NULL, handled below as entry 1; otherwise existing
            ' entries up to 7 give 8.
            connection.cmd = New Data.OleDb.OleDbCommand("select max(entryno)+1 from visitorpass", connection.cnt)
            connection.reader = cmd.ExecuteReader
            While (reader.Read = True)
                If (IsDBNull(connection.reader.Item(0))) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = connection.reader.Item(0)
                End If
            End While
            reader.Close()
            ' Every stored entry number is offered for edit mode, in whatever order the database
            ' returns them.
            connection.cmd = New Data.OleDb.OleDbCommand("select entryno from visitorpass", connection.cnt)
            connection.reader = cmd.ExecuteReader
            While (reader.Read = True)
                ComboBox2.Items.Add(reader.Item(0))
            End While
            reader.Close()

        Catch ex As Exception
            ' One Try covers all three loads, so a failure in an early query also skips the later
            ' ones.
            MsgBox(ex.Message)
        End Try

        ' Focus starts on the entry date, the first step of the Enter-key chain.
        DateTimePicker1opddate.Select()

    End Sub

    ''' <summary>
    ''' Ticking CheckBox3 already enables and focuses the list via CheckBox3_CheckedChanged, but
    ''' that event does not fire if the box was already ticked, so the two lines after it repeat
    ''' that work.
    ''' </summary>
    Private Sub DateTimePicker1opddate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1opddate.KeyDown
        If e.KeyCode = Keys.Enter Then

            CheckBox3.Checked = True
            cmbregno.Enabled = True
            cmbregno.Select()
        End If
    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1opddate.ValueChanged


    End Sub
   
    ''' <summary>
    ''' Despite its name, this handles cmbregno: Enter jumps to the patient name.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtpatientname.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        If (CheckBox3.Checked = True) Then
            Try
                ' Fields are cleared first so values from a previously chosen patient do not
                ' survive a failed or empty lookup.
                txtpatientname.Text = ""
                txtadmittdate.Text = ""
                txtage.Text = ""
                txtgender.Text = ""
                txtaddress.Text = ""
                txtmobile.Text = ""
                txtadmittdate.Text = ""
                txtroomname.Text = ""

                Dim ds As New DataSet
                Dim sql As String
                Dim oda As OleDbDataAdapter
                Dim odc As OleDbCommandBuilder
                ' OleDb binds ? placeholders by position and ignores the parameter name, so only
                ' the order of AddWithValue calls matters here and in every command below.
                sql = "select namepatient,regdate,age,sex,address1,mob1 from registration where regid=?"
                oda = New OleDbDataAdapter(sql, connection.cnt)
                oda.SelectCommand.Parameters.AddWithValue("@regid", cmbregno.Text)
                odc = New OleDbCommandBuilder(oda)
                oda.Fill(ds, "registration")

                ' If no registration matches, Rows(0) throws, the Catch reports it, and the
                ' patient fields stay blank.
                txtpatientname.Text = ds.Tables(0).Rows(0).Item(0)
                DateTimePicker1regdate.Text = ds.Tables(0).Rows(0).Item(1)
                txtage.Text = ds.Tables(0).Rows(0).Item(2)
                txtgender.Text = ds.Tables(0).Rows(0).Item(3)
                txtaddress.Text = ds.Tables(0).Rows(0).Item(4)
                txtmobile.Text = ds.Tables(0).Rows(0).Item(5)

                ' For registration number 15 this gives "<registration year>/15", using the year
                ' just loaded into the picker rather than the current year.
                TextBox1.Text = DateTimePicker1regdate.Value.ToString("yyyy") + "/" + cmbregno.Text
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The room lookup has its own Try so a missing booking does not undo the patient
            ' details already shown.
            Try
                connection.cmd = New Data.OleDb.OleDbCommand("select dateadmitt,nameofroom from roombooking where regnumber=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regnumber", cmbregno.Text)
                connection.reader = cmd.ExecuteReader
                ' Each matching booking overwrites the previous one, so with several bookings the
                ' last row read is displayed; with none, both fields stay empty.
                While (reader.Read = True)
                    txtadmittdate.Text = reader.Item(0)
                    txtroomname.Text = reader.Item(1)
                End While
                reader.Close()

            Catch ex As Exception
                ' Closing the shared reader here keeps a failed read from blocking the next
                ' command on the same connection.
                If connection.reader IsNot Nothing Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Handles txtpatientname: Enter skips the looked-up fields and goes straight to the visitor
    ''' name.
    ''' </summary>
    Private Sub txtdoctorname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtvisitorname.Select()
        Else

        End If
    End Sub

    Private Sub txtdoctorname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged

    End Sub

    ''' <summary>
    ''' Enter is turned into Tab so focus moves to the next control in tab order; the TextBox2 to
    ''' TextBox15 handlers below do the same.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtadmittdate.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadmittdate.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobile.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged

    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomname.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitorname.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitorname.TextChanged

    End Sub

    Private Sub TextBox15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitormob.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitormob.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on the relation field focuses the save button, so one more Enter saves the pass.
    ''' </summary>
    Private Sub TextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitorrelation.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitorrelation.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' RichTextBox1 is shown or hidden only; its text is not part of the insert, update or report.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked = True) Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim result As Integer
        ' MsgBox returns a MsgBoxResult, compared here as an integer; only Yes saves.
        result = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)

        If result = MsgBoxResult.Yes Then
            Try

                ' No column list is given, so the sixteen values must follow the physical column
                ' order of visitorpass. Every value is sent as control text, dates included, as
                ' the pickers display them.
                connection.cmd = New Data.OleDb.OleDbCommand("insert into visitorpass values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@entrydate", DateTimePicker1opddate.Text)
                connection.cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                connection.cmd.Parameters.AddWithValue("@patientname", txtpatientname.Text)
                connection.cmd.Parameters.AddWithValue("@regdate", DateTimePicker1regdate.Text)
                connection.cmd.Parameters.AddWithValue("@admittdate", txtadmittdate.Text)
                connection.cmd.Parameters.AddWithValue("@ageno", txtage.Text)
                connection.cmd.Parameters.AddWithValue("@gender", txtgender.Text)
                connection.cmd.Parameters.AddWithValue("@address1", txtaddress.Text)
                connection.cmd.Parameters.AddWithValue("@mobileno", txtmobile.Text)
                connection.cmd.Parameters.AddWithValue("@roomno", txtroomname.Text)
                connection.cmd.Parameters.AddWithValue("@visitorname", txtvisitorname.Text)
                connection.cmd.Parameters.AddWithValue("@visitormob", txtvisitormob.Text)
                connection.cmd.Parameters.AddWithValue("@visitorrelation", txtvisitorrelation.Text)
                connection.cmd.Parameters.AddWithValue("@visitetype", ComboBox1.Text)
                connection.cmd.Parameters.AddWithValue("@ipdno", TextBox1.Text)
                connection.cmd.ExecuteNonQuery()

                ' Printing happens only after the insert succeeds; if ExecuteNonQuery throws, the
                ' Catch skips both the print and the field reset.
                visitorprint()

                ' The next number is advanced locally, e.g. Val("8") + 1 gives 9, rather than
                ' re-querying MAX. cmbregno, txtgender, ComboBox1 and TextBox1 keep their values,
                ' and ComboBox2 does not get the new entry.
                txtentryno.Text = Val(txtentryno.Text) + 1
                txtpatientname.Text = ""
                txtage.Text = ""
                txtadmittdate.Text = ""
                txtaddress.Text = ""
                txtroomname.Text = ""
                txtmobile.Text = ""
                txtvisitorname.Text = ""
                txtvisitormob.Text = ""
                txtvisitorrelation.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Prepares the one-row report source: it empties reporta, writes the homepage header labels
    ''' followed by the current pass fields, then opens printshow. It is called after both insert
    ''' and update and reads the form's current control values.
    ''' </summary>
    Sub visitorprint()
        ' Clearing reporta first leaves only this pass in the table, so the report never mixes
        ' rows from earlier passes.
        connection.cmd = New Data.OleDb.OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()

        ' The column list skips r15, so the 23 values line up with r1 to r14 and then r16 to r24;
        ' the AddWithValue order must follow this list.
        connection.cmd = New Data.OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
        connection.cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
        connection.cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
        connection.cmd.Parameters.AddWithValue("@r4", homepage.lblemailid.Text)
        connection.cmd.Parameters.AddWithValue("@r5", homepage.lblwebsite.Text)
        connection.cmd.Parameters.AddWithValue("@r6", homepage.lblregno.Text)
        connection.cmd.Parameters.AddWithValue("@r7", homepage.lblmobileno1.Text)
        connection.cmd.Parameters.AddWithValue("@r8", txtentryno.Text)
        connection.cmd.Parameters.AddWithValue("@r9", DateTimePicker1opddate.Text)
        connection.cmd.Parameters.AddWithValue("@r10", cmbregno.Text)
        connection.cmd.Parameters.AddWithValue("@r11", txtpatientname.Text)
        connection.cmd.Parameters.AddWithValue("@r12", DateTimePicker1regdate.Text)
        connection.cmd.Parameters.AddWithValue("@r13", txtadmittdate.Text)
        connection.cmd.Parameters.AddWithValue("@r14", txtage.Text)
        connection.cmd.Parameters.AddWithValue("@r16", txtgender.Text)
        connection.cmd.Parameters.AddWithValue("@r17", txtaddress.Text)
        connection.cmd.Parameters.AddWithValue("@r18", txtmobile.Text)
        connection.cmd.Parameters.AddWithValue("@r19", txtroomname.Text)
        connection.cmd.Parameters.AddWithValue("@r20", txtvisitorname.Text)
        connection.cmd.Parameters.AddWithValue("@r21", txtvisitormob.Text)
        connection.cmd.Parameters.AddWithValue("@r22", txtvisitorrelation.Text)
        connection.cmd.Parameters.AddWithValue("@r23", ComboBox1.Text)
        connection.cmd.Parameters.AddWithValue("@r24", TextBox1.Text)
        connection.cmd.ExecuteNonQuery()
        printshow.Label1printshow.Text = "visitorpass"


        ' Making printshow an owned form keeps it above this form and ties its minimizing and
        ' closing to this form.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Ticking unlocks the registration list and focuses it; unticking locks it again, and the
    ''' lookup handler also stops running.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If (CheckBox3.Checked = True) Then
            cmbregno.Enabled = True
            cmbregno.Select()

        Else
            cmbregno.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Rewrites the loaded pass. Its WHERE clause uses txtentryno, so editing that box after
    ''' loading targets a different row than the one chosen in ComboBox2.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim rtt As Integer
        rtt = MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information)

        If rtt = MsgBoxResult.Yes Then
            Try

                ' entryno is both set and matched, so the seventeenth parameter, the WHERE value,
                ' is the same text as the first.
                connection.cmd = New Data.OleDb.OleDbCommand("update visitorpass set entryno=?,entrydate=?,regno=?,patientname=?,regdate=?,admittdate=?,ageno=?,gender=?,address1=?,mobileno=?,roomno=?,visitorname=?,visitormob=?,visitorrelation=?,visitetype=?,ipdno=? where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@entrydate", DateTimePicker1opddate.Text)
                connection.cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                connection.cmd.Parameters.AddWithValue("@patientname", txtpatientname.Text)
                connection.cmd.Parameters.AddWithValue("@regdate", DateTimePicker1regdate.Text)
                connection.cmd.Parameters.AddWithValue("@admittdate", txtadmittdate.Text)
                connection.cmd.Parameters.AddWithValue("@ageno", txtage.Text)
                connection.cmd.Parameters.AddWithValue("@gender", txtgender.Text)
                connection.cmd.Parameters.AddWithValue("@address1", txtaddress.Text)
                connection.cmd.Parameters.AddWithValue("@mobileno", txtmobile.Text)
                connection.cmd.Parameters.AddWithValue("@roomno", txtroomname.Text)
                connection.cmd.Parameters.AddWithValue("@visitorname", txtvisitorname.Text)
                connection.cmd.Parameters.AddWithValue("@visitormob", txtvisitormob.Text)
                connection.cmd.Parameters.AddWithValue("@visitorrelation", txtvisitorrelation.Text)
                connection.cmd.Parameters.AddWithValue("@visitetype", ComboBox1.Text)
                connection.cmd.Parameters.AddWithValue("@ipdno", TextBox1.Text)
                connection.cmd.Parameters.AddWithValue("@whereentryno", txtentryno.Text)
                connection.cmd.ExecuteNonQuery()
                ' The updated pass is reprinted through the same reporta path as a new entry.
                visitorprint()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads an existing pass by entry number and switches to edit mode by hiding save and showing
    ''' update and delete. Nothing here switches back, so Button3 stays hidden for the rest of the
    ''' form's life.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Try
            Button3.Hide()
            Button5.Show()
            Button6.Show()

            txtpatientname.Text = ""
            txtadmittdate.Text = ""
            txtage.Text = ""
            txtgender.Text = ""
            txtaddress.Text = ""
            txtmobile.Text = ""
            txtadmittdate.Text = ""
            txtroomname.Text = ""

            Dim ds As New DataSet
            Dim sql As String
            Dim oda As OleDbDataAdapter
            Dim odc As OleDbCommandBuilder
            ' SELECT * is read by column index below, so indexes 0 to 15 assume the same column
            ' order the insert at 257 relies on.
            sql = "select * from visitorpass where entryno=?"
            oda = New OleDbDataAdapter(sql, connection.cnt)
            oda.SelectCommand.Parameters.AddWithValue("@entryno", ComboBox2.Text)
            odc = New OleDbCommandBuilder(oda)
            ' An unknown entry number leaves the table empty; Rows(0) then throws and the Catch
            ' reports it.
            oda.Fill(ds, "visitorpass")

            txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            DateTimePicker1opddate.Text = ds.Tables(0).Rows(0).Item(1)
            ' Assigning cmbregno.Text may raise its SelectedIndexChanged; the CheckBox3 guard at
            ' 74 decides whether that reloads patient data over these stored values.
            cmbregno.Text = ds.Tables(0).Rows(0).Item(2)
            txtpatientname.Text = ds.Tables(0).Rows(0).Item(3)
            DateTimePicker1regdate.Text = ds.Tables(0).Rows(0).Item(4)

            txtadmittdate.Text = ds.Tables(0).Rows(0).Item(5)
            txtage.Text = ds.Tables(0).Rows(0).Item(6)
            txtgender.Text = ds.Tables(0).Rows(0).Item(7)
            txtaddress.Text = ds.Tables(0).Rows(0).Item(8)
            txtmobile.Text = ds.Tables(0).Rows(0).Item(9)
            txtroomname.Text = ds.Tables(0).Rows(0).Item(10)
            txtvisitorname.Text = ds.Tables(0).Rows(0).Item(11)
            txtvisitormob.Text = ds.Tables(0).Rows(0).Item(12)
            txtvisitorrelation.Text = ds.Tables(0).Rows(0).Item(13)
            ComboBox1.Text = ds.Tables(0).Rows(0).Item(14)
            TextBox1.Text = ds.Tables(0).Rows(0).Item(15)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Ticking shows GroupBox5 and focuses the entry-number list; unticking only hides the group
    ''' and leaves edit mode and its buttons as they are.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked = True) Then

            GroupBox5.Show()

            ComboBox2.Select()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim rtt As Integer
        rtt = MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information)

        If rtt = MsgBoxResult.Yes Then
            Try
                ' Deletes by the entry chosen in ComboBox2, not by txtentryno, unlike the update
                ' at 349.
                connection.cmd = New Data.OleDb.OleDbCommand("delete from  visitorpass where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@entryno", ComboBox2.Text)
                connection.cmd.ExecuteNonQuery()
                ' Mono raises SelectedIndexChanged when the selected item is removed; the entry just
                ' deleted is not loaded again.
                RemoveHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged_1
                ' The deleted number is removed from the list so it cannot be chosen again.
                ComboBox2.Items.Remove(ComboBox2.SelectedItem)
                AddHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged_1

                ' txtentryno, cmbregno, txtgender, ComboBox1 and TextBox1 keep the deleted entry's
                ' values, and update and delete stay visible.
                txtpatientname.Text = ""
                txtage.Text = ""
                txtadmittdate.Text = ""
                txtaddress.Text = ""
                txtroomname.Text = ""
                txtmobile.Text = ""
                txtvisitorname.Text = ""
                txtvisitormob.Text = ""
                txtvisitorrelation.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
