' Records visitor gate-pass entries for registered patients in an OLE DB database and prints each
' one. On load the form lists registration numbers registered within the date range on homepage,
' proposes the next entry number, and lists existing entry numbers for editing. Picking a
' registration number copies patient and room details in; Button3 inserts a gatepass row, while
' Button5 and Button6 update or delete the entry picked in ComboBox2. All queries share
' connection.cmd and connection.reader on connection.cnt, so a reader has to be closed before the
' next command reuses it. Insert and update both finish in gateprint, which refills reporta and
' opens printshow.
Imports System.Data.OleDb

Public Class gatepass

    ''' <summary>
    ''' Runs once when the form opens; it prepares the controls and runs three queries in order,
    ''' closing the shared reader after each so the next ExecuteReader can run on the same
    ''' connection.
    ''' </summary>
    Private Sub gatepass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        ' Hides the search group and the update/delete buttons, which CheckBox1 and ComboBox2
        ' bring up later, and locks the registration fields until CheckBox3 is ticked.
        GroupBox5.Hide()
        ' TextBox1 starts as the registration picker's four-digit year; choosing a registration
        ' number later extends it to year/number, for example a year followed by "/15".
        TextBox1.Text = DateTimePicker1regdate.Value.ToString("yyyy")
        cmbregno.Enabled = False
        DateTimePicker1regdate.Enabled = False
        RichTextBox1.Hide()
        Button5.Hide()
        Button6.Hide()

        Try
            ' Access date literals are written between # signs in MM-dd-yyyy form, and BETWEEN
            ' includes both end dates, so registrations dated on either homepage picker are
            ' listed.
            connection.cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                ' Reads the third column by position, so the registration table's column order
                ' decides what appears here; this text is later matched against regid.
                cmbregno.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()


            ' Proposes one more than the highest existing entry number, e.g. entries up to 7 give
            ' 8; an empty table returns NULL, which is turned into 1.
            connection.cmd = New OleDbCommand("select max(entryno)+1 from gatepass", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = connection.reader(0)
                End If
            End While
            connection.reader.Close()

            ' Fills ComboBox2 with every saved entry number so one can be reopened for update or
            ' delete.
            connection.cmd = New OleDbCommand("select entryno from gatepass", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ComboBox2.Items.Add(connection.reader(0))
            End While


            connection.reader.Close()
          
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focus starts on the entry date, the first step of the Enter-key sequence.
        DateTimePicker1opddate.Select()

    End Sub

    Private Sub DateTimePicker1opddate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1opddate.KeyDown
        ' Key code 13 is Enter; ticking CheckBox3 fires its own handler, and the next two lines
        ' repeat its work for the case where the box was already ticked and no change event fires.
        If e.KeyCode = 13 Then
            CheckBox3.Checked = True
            cmbregno.Enabled = True
            cmbregno.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1opddate.ValueChanged

    End Sub

    ''' <summary>
    ''' Despite its name this handles cmbregno; Enter jumps to the patient name field.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = 13 Then
            txtpatientname.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Lookups run only while CheckBox3 is ticked, so changing cmbregno while it is unticked leaves
    ''' the patient fields as they are.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        If CheckBox3.Checked = True Then
            Try
                ' Clears earlier patient data first so a failed lookup leaves blanks rather than
                ' another patient's details.
                txtpatientname.Text = ""
                txtadmittdate.Text = ""
                txtage.Text = ""
                txtgender.Text = ""
                txtaddress.Text = ""
                txtmobile.Text = ""
                txtadmittdate.Text = ""
                txtroomname.Text = ""

                Dim ds As New DataSet
                ' OLE DB placeholders are positional; the parameter name below is ignored and only
                ' its order matches the ? marks.
                Dim sql As String = "select namepatient,regdate,age,sex,address1,mob1 from registration where regid=?"
                Dim da As New OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("@regid", cmbregno.Text)
                Dim build As New OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                ' Rows(0) throws when no registration matches, and a NULL column fails the string
                ' conversion; either way the catch shows the message and the remaining fields stay
                ' blank.
                txtpatientname.Text = ds.Tables(0).Rows(0)(0)
                ' Setting the picker's Text parses the stored date, and the year used in TextBox1
                ' below is then read back from its Value.
                DateTimePicker1regdate.Text = ds.Tables(0).Rows(0)(1)
                txtage.Text = ds.Tables(0).Rows(0)(2)
                txtgender.Text = ds.Tables(0).Rows(0)(3)
                txtaddress.Text = ds.Tables(0).Rows(0)(4)
                txtmobile.Text = ds.Tables(0).Rows(0)(5)
                ' Builds the IPD number from the registration year and the chosen number, e.g.
                ' year plus "/15" when the number is 15.
                TextBox1.Text = DateTimePicker1regdate.Value.ToString("yyyy") & "/" & cmbregno.Text

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            
            ' Runs in its own Try, so room details are still looked up even if the registration
            ' lookup above failed.
            Try
                connection.cmd = New OleDbCommand("select dateadmitt,nameofroom from roombooking where regnumber=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regnumber", cmbregno.Text)
                connection.reader = connection.cmd.ExecuteReader
                ' When several roombooking rows match, each overwrites the previous one, so the
                ' last row read wins; no match leaves both fields empty.
                While connection.reader.Read
                    txtadmittdate.Text = connection.reader(0)
                    txtroomname.Text = connection.reader(1)
                End While
                connection.reader.Close()
            Catch ex As Exception
                ' Closes the shared reader on failure too, otherwise the next command on the
                ' connection would find a reader still open.
                If connection.reader IsNot Nothing Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try

        Else

        End If
    End Sub

    ''' <summary>
    ''' Handles the patient name box; Enter skips the auto-filled fields and goes straight to the
    ''' visitor name.
    ''' </summary>
    Private Sub txtdoctorname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        If e.KeyCode = 13 Then
            txtvisitorname.Select()
        Else

        End If
    End Sub

    Private Sub txtdoctorname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this form connects it to a control's KeyDown event.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter is turned into Tab, moving focus to the next control in the designer's tab order; the
    ''' same pattern repeats for the boxes below.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtadmittdate.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadmittdate.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobile.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobile.TextChanged

    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomname.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitorname.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitorname.TextChanged

    End Sub

    Private Sub TextBox15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitormob.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitormob.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on the last visitor field moves focus to Button3, so a further Enter starts the save.
    ''' </summary>
    Private Sub TextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvisitorrelation.KeyDown
        If e.KeyCode = 13 Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvisitorrelation.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Close()
    End Sub

    ''' <summary>
    ''' Shows or hides RichTextBox1; none of this form's queries read its text.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            RichTextBox1.Show()

        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The confirmation comes before the insert; answering No saves nothing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo) = vbYes Then
            Try
                ' Sixteen positional values are inserted without column names, so the parameter
                ' order below must match the gatepass table's column order exactly.
                connection.cmd = New OleDbCommand("insert into gatepass values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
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

                ' Printing has to run before the fields are cleared below, because gateprint reads
                ' them from the controls.
                Call gateprint()

                ' Val turns the text into a number so the next entry number is proposed, e.g. "8"
                ' becomes 9; if the insert or print throws, this line is skipped.
                txtentryno.Text = Val(txtentryno.Text) + 1
                ' Gender, registration number, visit type and TextBox1 are not cleared, so they
                ' carry over to the next entry.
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
        Else

        End If
    End Sub
    ''' <summary>
    ''' Gets the report data ready: reporta is emptied so it holds only the current pass, then one
    ''' row is written from homepage's company labels and this form's fields. Both callers wrap it
    ''' in Try, so an exception here shows a message after the gatepass change is already saved.
    ''' </summary>
    Public Sub gateprint()

        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()

        ' Twenty-three columns are named explicitly, r1 to r24 with r15 left out, and the ? marks
        ' are filled in the order the parameters are added.
        connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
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

        ' The label is set before Show so printshow already has it when it opens.
        printshow.Label1printshow.Text = "gatepass"
        ' Makes printshow an owned form, so it stays in front of this form and is minimized and
        ' closed along with it.
        Me.AddOwnedForm(printshow)

        printshow.Show()

    End Sub
    ''' <summary>
    ''' Enables the registration list only while the box is ticked and gives it focus so a number
    ''' can be picked at once.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            cmbregno.Enabled = True
            cmbregno.Select()
        Else
            cmbregno.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Updates the entry whose number is in txtentryno, not in ComboBox2, so changing txtentryno
    ''' before saving changes which row is updated.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("S U C C E S S - U P D A T E", vbInformation + vbYesNo) = vbYes Then
            Try
                ' Seventeen positional parameters: sixteen values in SET order, then the key for
                ' the WHERE clause as the last one.
                connection.cmd = New OleDbCommand("update gatepass set entryno=?,entrydate=?,regno=?,patientname=?,regdate=?,admittdate=?,ageno=?,gender=?,address1=?,mobileno=?,roomno=?,visitorname=?,visitormob=?,visitorrelation=?,visitetype=?,ipdno=? where entryno=?", connection.cnt)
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

                ' Reprints the updated pass; the form fields are left as they are so they can be
                ' edited again.
                Call gateprint()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        Else

        End If
    End Sub

    ''' <summary>
    ''' Loads a saved pass into the form and switches to edit mode; nothing in this form shows
    ''' Button3 again once it has been hidden here.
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
            ' select * fills columns by position, so indexes 0 to 15 below depend on the table
            ' keeping the same column order the insert uses.
            Dim sql As String = "select * from gatepass where entryno=?"
            Dim da As New OleDbDataAdapter(sql, connection.cnt)
            da.SelectCommand.Parameters.AddWithValue("@entryno", ComboBox2.Text)
            Dim build As New OleDbCommandBuilder(da)
            da.Fill(ds, "visitorpass")

            ' Rows(0) throws when the entry no longer exists, and a NULL column fails the
            ' conversion; the catch shows the error and later fields keep whatever they held.
            txtentryno.Text = ds.Tables(0).Rows(0)(0)
            DateTimePicker1opddate.Text = ds.Tables(0).Rows(0)(1)
            ' Sets the registration text directly; the patient lookup in cmbregno's handler still
            ' depends on CheckBox3 being ticked.
            cmbregno.Text = ds.Tables(0).Rows(0)(2)
            txtpatientname.Text = ds.Tables(0).Rows(0)(3)
            DateTimePicker1regdate.Text = ds.Tables(0).Rows(0)(4)
            txtadmittdate.Text = ds.Tables(0).Rows(0)(5)
            txtage.Text = ds.Tables(0).Rows(0)(6)
            txtgender.Text = ds.Tables(0).Rows(0)(7)
            txtaddress.Text = ds.Tables(0).Rows(0)(8)
            txtmobile.Text = ds.Tables(0).Rows(0)(9)
            txtroomname.Text = ds.Tables(0).Rows(0)(10)
            txtvisitorname.Text = ds.Tables(0).Rows(0)(11)
            txtvisitormob.Text = ds.Tables(0).Rows(0)(12)
            txtvisitorrelation.Text = ds.Tables(0).Rows(0)(13)
            ComboBox1.Text = ds.Tables(0).Rows(0)(14)
            TextBox1.Text = ds.Tables(0).Rows(0)(15)


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Ticking CheckBox1 shows the search group and moves focus to the entry list; unticking only
    ''' hides it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            GroupBox5.Show()
            ComboBox2.Select()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Deletes using ComboBox2's text as the key, not txtentryno, so the entry picked in the list
    ''' is the one removed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If MsgBox("S U C C E S S - D E L E T E", vbInformation + vbYesNo) = vbYes Then
            Try

                connection.cmd = New OleDbCommand("delete from  gatepass where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@entryno", ComboBox2.Text)
                connection.cmd.ExecuteNonQuery()

                ' Mono raises SelectedIndexChanged when the selected item is removed; the entry just
                ' deleted is not loaded again.
                RemoveHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged_1
                ' Removes the deleted number from the list so it cannot be picked again.
                ComboBox2.Items.Remove(ComboBox2.SelectedItem)
                AddHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged_1


                ' Clears the visitor and patient fields; txtentryno still shows the deleted
                ' number, which Button5 would then use as its key.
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

        Else

        End If
    End Sub
End Class
