' Records birth certificate entries in the birthcer table over an OLE DB connection, looking up
' the mother's name and gender in the registration table by registration number. On load it
' proposes the next entry number and fills the entry-number and registration-number dropdowns.
' Picking an existing entry number loads that row and switches the form from insert mode (Button4)
' to update and delete mode (Button3, Button2). Insert and update both bind the same 19 values in
' birthcer column order, and both then call printon, which rewrites the reporta table and opens
' the print view. Most inputs move focus forward when Enter is pressed.
Imports System.Data.OleDb

Public Class birthcertificate
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter on the entry date jumps straight to the registration number instead of following the
    ''' tab order.
    ''' </summary>
    Private Sub datetimepicker1estbooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1entry.KeyDown
        If e.KeyCode = Keys.Enter Then

            cmbregno.Select()
        Else

        End If
    End Sub

    Private Sub datetimepicker1estbooking_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepicker1entry.ValueChanged

    End Sub
    ''' <summary>
    ''' SendKeys queues a Tab to the active control, so Enter moves focus to the next control in tab
    ''' order; the other KeyDown handlers below use the same pattern.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtthisis.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtthisis.TextChanged

    End Sub
    ''' <summary>
    ''' Opening the list as soon as the box gets focus lets the user pick a gender from the keyboard
    ''' right after tabbing in.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgender.GotFocus
        cmbgender.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtplace.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If

    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtplace.TextChanged

    End Sub
    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1birthdate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1birthdate.ValueChanged

    End Sub
    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    ''' <summary>
    ''' Keys 48 to 57 are the digits and always pass; any other key except backspace (8) and period
    ''' (46) is swallowed by setting Handled. A second period is also blocked: with "3.2" already
    ''' typed, pressing "." is rejected by the check below, while "3" followed by "." is allowed.
    ''' </summary>
    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        'only one decimal point is allowed.
        If Asc(e.KeyChar) = 46 And txtweight.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged

    End Sub
    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtheight.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit, backspace and single-period filter as txtweight.
    ''' </summary>
    Private Sub txtheight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtheight.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        'only one decimal point is allowed.
        If Asc(e.KeyChar) = 46 And txtheight.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtheight.TextChanged

    End Sub
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcolour.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcolour.TextChanged

    End Sub
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbloodg.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbloodg.TextChanged

    End Sub
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmothern.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If

    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmothern.TextChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfathern.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If

    End Sub
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfathern.TextChanged

    End Sub

    ''' <summary>
    ''' Hiding the delete and update buttons and the rich text box starts the form in new-entry
    ''' mode; cmbentryno_SelectedIndexChanged shows them again.
    ''' </summary>
    Private Sub birthcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        RichTextBox1.Hide()

        Button2.Hide()
        Button3.Hide()
        'entryno
        Try
            ' The max query returns one row, which is NULL when birthcer is empty, so the first
            ' entry gets number 1; with entries 1 through 7 stored it proposes 8.
            cmd = New OleDb.OleDbCommand("select max(entryno)+1 from birthcer", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbentryno.Text = 1
                Else
                    cmbentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            'entryno list
            cmd = New OleDb.OleDbCommand("select distinct entryno from birthcer", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read
                cmbentryno.Items.Add(reader(0))
            End While
            reader.Close()

            ' Only registrations dated within the range set on homepage are offered; dates go
            ' month-first between # signs, the date literal form of Access SQL. The third column
            ' of each row fills the list.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()
                cmbregno.Items.Add(reader(2))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
    ''' <summary>
    ''' Blank weight and height become 0 before saving; gender and place are required, and a missing
    ''' one stops the save with focus on that field.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If txtweight.Text = "" Then
            txtweight.Text = 0
        End If

        If txtheight.Text = "" Then
            txtheight.Text = 0
        End If

        If cmbgender.Text = "" Then
            MsgBox("<--- Please Select Gender ---->")
            cmbgender.Select()
            Exit Sub
        End If

        If txtplace.Text = "" Then
            MsgBox("<-- Please Enter Place Name -->")
            txtplace.Select()
            Exit Sub
        End If

        ' Only a Yes answer saves; No leaves the form as it is.
        Dim msgs1 As String = MsgBox("S U C C E S S - E N T R Y", vbYesNo + vbInformation)
        If msgs1 = vbYes Then

            Try

                ' The 19 values must follow the birthcer column order, because the insert names no
                ' columns and cmbentryno_SelectedIndexChanged reads them back by position 0 to 18.
                ' The entry date is stored as dd-MMM-yyyy text, while the two other dates use each
                ' picker's displayed Text.
                cmd = CreateCommand("insert into birthcer values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", datetimepicker1entry.Value.ToString("dd-MMM-yyyy"), Val(cmbentryno.Text), cmbregno.Text, txtthisis.Text, cmbgender.Text, txtplace.Text, DateTimePicker1birthdate.Text, DateTimePicker2.Text, Val(txtweight.Text), Val(txtheight.Text), txtcolour.Text, txtbloodg.Text, txtmothern.Text, txtfathern.Text, txtcity.Text, ComboBox1.Text, cmbcountry.Text, cmbweightkggrm.Text, cmbheightcm.Text)
                cmd.ExecuteNonQuery()

                ' printon reads the form's current values, so it must run before the fields are
                ' reset below.
                Call printon()
                ' The saved number joins the dropdown and the box advances by one, so after saving
                ' entry 8 the form shows 9 for the next entry.
                cmbentryno.Items.Add(cmbentryno.Text)
                cmbentryno.Text = Val(cmbentryno.Text) + 1
                birthcertificateprintview.Show()
                ' Resets the form for the next entry; several fields get 0 or "-" rather than
                ' empty, and gender is cleared by removing its selection.
                cmbregno.Text = 0
                txtthisis.Text = 0
                cmbgender.SelectedIndex = -1
                txtplace.Text = ""
                DateTimePicker2.Value = DateTime.Now
                txtweight.Text = 0
                txtheight.Text = 0
                txtcolour.Text = "-"
                txtbloodg.Text = "-"
                txtmothern.Text = 0
                txtfathern.Text = 0

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Enter looks up the typed registration number and copies the patient name (column 0) into the
    ''' mother's name and the sex (column 3) into gender; none of the other selected columns is
    ''' used. If no row matches, the mother's name stays cleared. Focus then moves to txtthisis.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                txtmothern.Text = ""
                cmd = CreateCommand("select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno from registration where regid=?", Val(cmbregno.Text))

                reader = cmd.ExecuteReader
                While (reader.Read())
                    txtmothern.Text = reader(0)
                    cmbgender.Text = reader(3)

                End While

                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            txtthisis.Select()

        Else
        End If

    End Sub
    ''' <summary>
    ''' Runs the same lookup when a number is picked from the list; unlike the Enter path, it does
    ''' not clear the mother's name first, so a number with no match leaves the previous name in
    ''' place.
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try

            cmd = CreateCommand("select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno from registration where regid=?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read()
                txtmothern.Text = reader(0)
                cmbgender.Text = reader(3)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Picking an entry switches the form to edit mode by hiding the insert button and showing
    ''' delete and update. The fields are zeroed first, so if no row matches, Rows(0) throws, the
    ''' message box shows the error, and the zeros stay on screen.
    ''' </summary>
    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        Try
            Button4.Hide()
            Button2.Show()
            Button3.Show()

            cmbregno.Text = 0
            txtthisis.Text = 0
            cmbgender.Text = 0
            txtplace.Text = 0
            txtweight.Text = 0
            txtheight.Text = 0
            txtcolour.Text = 0
            txtbloodg.Text = 0
            txtmothern.Text = 0
            txtfathern.Text = 0

            Dim ds As New DataSet
            Dim sSQL As String = "select * from birthcer where entryno=?"
            Dim da As New OleDbDataAdapter(sSQL, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "birthcer")

            ' Items are read by column position, matching the order in which Button4 and Button3
            ' bind their insert values.
            datetimepicker1entry.Text = ds.Tables(0).Rows(0).Item(0)
            cmbentryno.Text = ds.Tables(0).Rows(0).Item(1)
            cmbregno.Text = ds.Tables(0).Rows(0).Item(2)
            txtthisis.Text = ds.Tables(0).Rows(0).Item(3)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(4)
            txtplace.Text = ds.Tables(0).Rows(0).Item(5)
            DateTimePicker1birthdate.Text = ds.Tables(0).Rows(0).Item(6)
            DateTimePicker2.Text = ds.Tables(0).Rows(0).Item(7)
            txtweight.Text = ds.Tables(0).Rows(0).Item(8)
            txtheight.Text = ds.Tables(0).Rows(0).Item(9)
            txtcolour.Text = ds.Tables(0).Rows(0).Item(10)
            txtbloodg.Text = ds.Tables(0).Rows(0).Item(11)
            txtmothern.Text = ds.Tables(0).Rows(0).Item(12)
            txtfathern.Text = ds.Tables(0).Rows(0).Item(13)
            txtcity.Text = ds.Tables(0).Rows(0).Item(14)
            ComboBox1.Text = ds.Tables(0).Rows(0).Item(15)
            cmbcountry.Text = ds.Tables(0).Rows(0).Item(16)
            cmbweightkggrm.Text = ds.Tables(0).Rows(0).Item(17)
            cmbheightcm.Text = ds.Tables(0).Rows(0).Item(18)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Update applies the same blank-to-zero defaults and the same gender and place checks as the
    ''' insert button.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If txtweight.Text = "" Then
            txtweight.Text = 0
        End If

        If txtheight.Text = "" Then
            txtheight.Text = 0
        End If

        If cmbgender.Text = "" Then
            MsgBox("<--- Please Select Gender ---->")
            cmbgender.Select()
            Exit Sub
        End If

        If txtplace.Text = "" Then
            MsgBox("<-- Please Enter Place Name -->")
            txtplace.Select()
            Exit Sub
        End If


        Dim msgs1 As String = MsgBox("S U C C E S S - U P D A T E", vbYesNo + vbInformation)
        If msgs1 = vbYes Then
            Try
                ' The update replaces the row by deleting and re-inserting it inside one
                ' transaction, so a failed insert cannot leave the entry deleted. Each command is
                ' given the transaction because OLE DB refuses commands on a connection with a
                ' pending transaction unless they carry it. On failure the changes roll back, the
                ' error is rethrown to the outer handler, and printon is skipped.
                Dim tr As OleDbTransaction = cnt.BeginTransaction()
                Try
                    cmd = CreateCommand("delete from birthcer where entryno=?", Val(cmbentryno.Text))
                    cmd.Transaction = tr
                    cmd.ExecuteNonQuery()
                    cmd = CreateCommand("insert into birthcer values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", datetimepicker1entry.Value.ToString("dd-MMM-yyyy"), Val(cmbentryno.Text), cmbregno.Text, txtthisis.Text, cmbgender.Text, txtplace.Text, DateTimePicker1birthdate.Text, DateTimePicker2.Text, Val(txtweight.Text), Val(txtheight.Text), txtcolour.Text, txtbloodg.Text, txtmothern.Text, txtfathern.Text, txtcity.Text, ComboBox1.Text, cmbcountry.Text, cmbweightkggrm.Text, cmbheightcm.Text)
                    cmd.Transaction = tr
                    cmd.ExecuteNonQuery()
                    tr.Commit()
                Catch
                    tr.Rollback()
                    Throw
                End Try
                Call printon()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Hold the registration's address lines and mobile number between printon's lookup and its
    ''' insert into reporta; if no registration matches, the previous call's values remain.
    ''' </summary>
    Dim pateintadd1, patientadd2, patientmob1 As String

    ''' <summary>
    ''' OLE DB binds ? placeholders by position, so values must be passed in placeholder order; the
    ''' "?" names are ignored. A Nothing value is sent as an empty string. For example,
    ''' CreateCommand("delete from birthcer where entryno=?", 5) binds 5 to the single placeholder.
    ''' </summary>
    Private Function CreateCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim command As New OleDbCommand(sql, cnt)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", If(value, ""))
        Next
        Return command
    End Function

    ''' <summary>
    ''' Fills reporta with the current entry for birthcertificateprintview. The Finally block closes
    ''' the shared reader even if reading fails, so later commands on the connection can still run.
    ''' </summary>
    Sub printon()
        cmd = CreateCommand("select address1,address2,mob1 from registration where regid=?", Val(cmbregno.Text))
        reader = cmd.ExecuteReader
        Try
            While reader.Read()
                pateintadd1 = reader(0).ToString()
                patientadd2 = reader(1).ToString()
                patientmob1 = reader(2).ToString()
            End While
        Finally
            reader.Close()
        End Try
        ' Clearing reporta first leaves it holding only the entry being printed.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        ' The column list names r1 to r14 and r16 to r27, which is 26 columns matched one for one
        ' by the 26 values in the same order.
        cmd = CreateCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, txtthisis.Text, cmbgender.Text, txtweight.Text, txtheight.Text, DateTimePicker1birthdate.Text, DateTimePicker2.Text, txtcolour.Text, txtplace.Text, txtbloodg.Text, txtmothern.Text, txtfathern.Text, cmbentryno.Text, homepage.lblregno.Text, txtcity.Text, ComboBox1.Text, cmbcountry.Text, cmbregno.Text, pateintadd1, patientadd2, patientmob1, cmbweightkggrm.Text, cmbheightcm.Text, datetimepicker1entry.Text)
        cmd.ExecuteNonQuery()
        birthcertificateprintview.Show()
    End Sub
    ''' <summary>
    ''' Deletes every birthcer row with the shown entry number and zeroes the fields. The number
    ''' stays in the dropdown, and the form stays in edit mode.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim msgs1 As String = MsgBox("S U C C E S S - D E L E T E", vbYesNo + vbInformation)
        If msgs1 = vbYes Then
            Try
                cmd = CreateCommand("delete from birthcer where entryno=?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()

                cmbregno.Text = 0
                txtthisis.Text = 0
                cmbgender.Text = 0
                txtplace.Text = 0
                txtweight.Text = 0
                txtheight.Text = 0
                txtcolour.Text = 0
                txtbloodg.Text = 0
                txtmothern.Text = 0
                txtfathern.Text = 0
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtcity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub txtcity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.TextChanged

    End Sub

    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub cmbcountry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountry.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub cmbcountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountry.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The checkbox only toggles whether RichTextBox1 is visible; no data is read from it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()

        Else
            RichTextBox1.Hide()
        End If

    End Sub
End Class
