' Maintains death-certificate records in an OLE DB database through a form. On load it proposes
' the next entry number and fills the entry and registration lists. Choosing a registration number
' copies that patient's details and admission date and time into the form, while choosing an
' existing entry number loads that record and switches the form from saving to updating or
' deleting. Save and update write the deathcer row, then replace the contents of reporta with one
' row of certificate fields plus header text from homepage, and then open deathcertificateview.
' Every query runs on cnt, which must already be open, and most reuse the same cmd and reader, so
' each reader is closed before the next command on that connection.
Imports System.Data
Imports System.Data.OleDb

Public Class deathcertificate

    ''' <summary>
    ''' Adds each value as an unnamed string parameter in argument order. OLE DB binds "?"
    ''' placeholders by position, not by name, so the arguments must follow the order of the
    ''' placeholders or listed columns in the command text. A missing value shifts every later field
    ''' into the wrong column.
    ''' </summary>
    Private Sub AddParameters(ByVal command As OleDbCommand, ByVal ParamArray values() As String)
        For Each value As String In values
            command.Parameters.AddWithValue("?", value)
        Next
    End Sub

    Private Sub txtplace_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtplace.KeyDown
        ' Enter is turned into a Tab keystroke so focus moves to the next control in tab order.
        ' The same pattern repeats in the other KeyDown handlers, so changing tab indexes in the
        ' designer changes where Enter leads.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtplace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtplace.TextChanged

    End Sub


    Private Sub txtdeasease_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeasease.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdeasease.TextChanged

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

   

    Private Sub datetimepicker1entry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1entry.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimepicker1entry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepicker1entry.ValueChanged

    End Sub

    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try

            ' Clears every field this lookup fills so nothing from the previous patient survives.
            ' If the registration number has no row, Rows(0) below throws and the catch shows the
            ' message, leaving only txtregno filled.
            txtageyear.Text = ""
            txtagemonth.Text = ""
            txtagedays.Text = ""
            txtregno.Text = ""
            txtthisis.Text = ""
            txtpatientadd1.Text = ""
            cmbgender.Text = ""
            txtfather.Text = ""
            txthusbandname.Text = ""
            txtmother.Text = ""
            cmbstatename.Text = ""
            txtadmitdate.Text = ""
            txtadmittime.Text = ""
            Dim ds As New DataSet
            Dim s As String
            ' Columns are read back by position: 0 name, 1 with 6 or 11 the address, 2 sex, 3 a
            ' group compared with FATHER, HUSBAND or MOTHER, 4 the name for that group, 5 state, 7
            ' registration date, and 8 to 10 age in years, months and days. Reordering this select
            ' list breaks every Item index below.
            s = "select namepatient,address1,sex,selectgroup,nameofgroup,state,address2,regdate,age,agemonth,ageday,address2 from registration where regid=?"
            Dim da As New OleDbDataAdapter(s, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
            Dim yu As New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")
            txtregno.Text = cmbregno.Text
            ' A null in any column read here cannot convert to String and throws, so the fields
            ' after it stay as cleared and the catch reports the error.
            txtthisis.Text = ds.Tables(0).Rows(0).Item(0)
            txtpatientadd1.Text = ds.Tables(0).Rows(0).Item(1) & " ," & ds.Tables(0).Rows(0).Item(6)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(2)
            ' Only one of the three relation boxes receives column 4, chosen by an exact match of
            ' column 3. Any other value leaves all three empty, as they were cleared above.
            If ds.Tables(0).Rows(0).Item(3) = "FATHER" Then
                txtfather.Text = ds.Tables(0).Rows(0).Item(4)
            End If
            If ds.Tables(0).Rows(0).Item(3) = "HUSBAND" Then
                txthusbandname.Text = ds.Tables(0).Rows(0).Item(4)
            End If
            If ds.Tables(0).Rows(0).Item(3) = "MOTHER" Then
                txtmother.Text = ds.Tables(0).Rows(0).Item(4)
            End If
            cmbstatename.Text = ds.Tables(0).Rows(0).Item(5)


            DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(7)
            txtageyear.Text = ds.Tables(0).Rows(0).Item(8)
            txtagemonth.Text = ds.Tables(0).Rows(0).Item(9)
            txtagedays.Text = ds.Tables(0).Rows(0).Item(10)
            txtagedays.Text = ds.Tables(0).Rows(0).Item(10)

            txtpatientadd1.Text = ds.Tables(0).Rows(0).Item(1) & " ," & ds.Tables(0).Rows(0).Item(11)
            ' Admission date and time come from roombooking under the same number. If several
            ' bookings match, each read overwrites the previous one, so the last row returned
            ' wins; with none, both boxes stay empty.
            cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader.Item(0)
                txtadmittime.Text = reader.Item(3)
            End While
            reader.Close()
           
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtthisis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtthisis.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtthisis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtthisis.TextChanged

    End Sub

    Private Sub cmbgender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbgender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub

    Private Sub DateTimePicker1birthdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1deathdate.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps straight to DateTimePicker2 instead of sending Tab, and DateTimePicker2
            ' then sends focus to txtplace, so this part of the sequence ignores tab order.
            DateTimePicker2.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker1birthdate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1deathdate.ValueChanged

    End Sub

    Private Sub txtfather_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfather.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfather_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfather.TextChanged

    End Sub

    Private Sub txtmother_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmother.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmother_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmother.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcouseofdeath.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcouseofdeath.TextChanged

    End Sub

    Private Sub txtnameofapplicant_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnameofapplicant.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtnameofapplicant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtnameofapplicant.KeyPress

    End Sub

    Private Sub txtnameofapplicant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnameofapplicant.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddressofapp.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddressofapp.TextChanged

    End Sub

    Private Sub txtmob_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles txtmob.Layout

    End Sub

    Private Sub txtmob_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob.TextChanged

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Same explicit jump, from DateTimePicker1 to cmbpatienttype.
            cmbpatienttype.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The Yes/No box is the confirmation, and No skips all writes. The steps run in sequence,
        ' and an exception stops at the failing step without undoing the earlier ones.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' With no column list, the 27 values land in deathcer's column order.
                ' cmbentryno_SelectedIndexChanged reads them back by the same positions, so both
                ' must change together.
                cmd = New OleDbCommand("insert into deathcer values(?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?)", cnt)
                ' The entry date is stored as text with a two-digit day, a month abbreviation from
                ' the current culture and a four-digit year, while the other pickers pass their
                ' display Text.
                AddParameters(cmd, datetimepicker1entry.Value.ToString("dd-MMM-yyyy"), cmbentryno.Text, cmbregno.Text, txtthisis.Text, cmbgender.Text, DateTimePicker1deathdate.Text, txtplace.Text, txtfather.Text, txtmother.Text, txtdeasease.Text, txtcouseofdeath.Text, txtnameofapplicant.Text, txtaddressofapp.Text, txtmob.Text, txtregno.Text, DateTimePicker1.Text, txtdist.Text, cmbstatename.Text, cmbcountry.Text, DateTimePicker2.Text, txthusbandname.Text, cmbpatienttype.Text, txtaadharno.Text, txtidnoother.Text, cmbotheridtype.Text, txtremarks.Text, RichTextBox2dia.Text)
                cmd.ExecuteNonQuery()
                ' Emptying reporta first leaves it holding only this certificate's row.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' The list names 34 columns, r1 to r35 with r15 absent, matched by 34
                ' placeholders. Because binding is positional, the 15th value, txtmob, goes to
                ' r16, and every value from there lands one column number above its position. The
                ' first three values are header texts from homepage, and txtplace is sent twice,
                ' to r8 and r11.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35) values(?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?)", cnt)
                AddParameters(cmd, homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, cmbgender.Text, txtthisis.Text, txtfather.Text, txtmother.Text, txtplace.Text, DateTimePicker1deathdate.Text, txtdeasease.Text, txtplace.Text, txtcouseofdeath.Text, txtnameofapplicant.Text, txtaddressofapp.Text, txtmob.Text, txtregno.Text, cmbentryno.Text, txtdist.Text, cmbstatename.Text, cmbcountry.Text, DateTimePicker2.Text, txthusbandname.Text, cmbpatienttype.Text, txtadmitdate.Text, txtadmittime.Text, txtaadharno.Text, txtidnoother.Text, cmbotheridtype.Text, txtremarks.Text, RichTextBox2dia.Text, txtageyear.Text, txtagemonth.Text, txtagedays.Text, txtpatientadd1.Text)
                cmd.ExecuteNonQuery()
                ' The saved number joins the dropdown so it can be reopened. The next proposed
                ' number is Val of the text plus one, so "42" becomes 43, and text not starting
                ' with digits counts as 0 and gives 1.
                cmbentryno.Items.Add(cmbentryno.Text)
                cmbentryno.Text = Val(cmbentryno.Text) + 1
                ' Resets the main fields to "0" rather than empty. Fields not listed here, such as
                ' husband's name, district, state, ages and ID fields, keep their values for the
                ' next entry.
                cmbregno.Text = 0
                txtthisis.Text = 0
                cmbgender.Text = 0
                txtplace.Text = 0
                txtfather.Text = 0
                txtmother.Text = 0
                txtdeasease.Text = 0
                txtcouseofdeath.Text = 0
                txtnameofapplicant.Text = 0
                txtaddressofapp.Text = 0
                txtmob.Text = 0
                txtregno.Text = 0
                deathcertificateview.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub deathcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Controls for editing an existing entry start hidden: Button2 and Button3 appear only
        ' after an entry number is chosen, and RichTextBox1 only while CheckBox1 is checked.
        RichTextBox1.Hide()
        Button2.Hide()
        Button3.Hide()

        Try


            ' MAX over an empty table yields null, which becomes entry 1. Otherwise a highest
            ' entry of 41, for example, proposes 42.
            cmd = New OleDbCommand("select max(entryno)+1 from deathcer", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbentryno.Text = 1
                Else
                    cmbentryno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Lists the existing entry numbers so that choosing one runs
            ' cmbentryno_SelectedIndexChanged to load it.
            cmd = New OleDbCommand("select distinct entryno from deathcer", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbentryno.Items.Add(reader.Item(0))
            End While
            reader.Close()
            ' Offers only registrations whose regdate lies between homepage's two pickers, both
            ' ends included. The dates are written into the text as #month-day-year# literals, and
            ' the third column of each row, in regid order, is what goes into the list.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add(reader.Item(2))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        Try
            ' Resets the main fields to "0" and the ID and remark fields to "." so that, if no row
            ' matches, these defaults remain instead of another record's data. A matching row
            ' overwrites them all.
            cmbregno.Text = 0
            txtthisis.Text = 0
            cmbgender.Text = 0
            txtplace.Text = 0
            txtfather.Text = 0
            txtmother.Text = 0
            txtdeasease.Text = 0
            txtcouseofdeath.Text = 0
            txtnameofapplicant.Text = 0
            txtaddressofapp.Text = 0
            txtmob.Text = 0
            txtregno.Text = 0

            txtaadharno.Text = "."
            txtidnoother.Text = "."
            cmbotheridtype.Text = "."
            txtremarks.Text = "."
            RichTextBox2dia.Text = "."
            ' Switches to edit mode, with delete and update visible and save hidden, until Button2
            ' deletes the entry.
            Button2.Show()
            Button3.Show()
            Button4.Hide()
            cmd = New OleDbCommand("select * from deathcer where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            ' Declares its own reader in place of the one the other methods use. Columns are read
            ' by position in the order Button4 inserts them, and position 15 is not copied back.
            Dim reader As OleDbDataReader = cmd.ExecuteReader
            While reader.Read
                datetimepicker1entry.Text = reader.Item(0)
                cmbentryno.Text = reader.Item(1)
                cmbregno.Text = reader.Item(2)
                txtthisis.Text = reader.Item(3)
                cmbgender.Text = reader.Item(4)
                DateTimePicker1deathdate.Text = reader.Item(5)
                txtplace.Text = reader.Item(6)
                txtfather.Text = reader.Item(7)
                txtmother.Text = reader.Item(8)
                txtdeasease.Text = reader.Item(9)
                txtcouseofdeath.Text = reader.Item(10)
                txtnameofapplicant.Text = reader.Item(11)
                txtaddressofapp.Text = reader.Item(12)
                txtmob.Text = reader.Item(13)
                txtregno.Text = reader.Item(14)
                txtdist.Text = reader.Item(16)
                cmbstatename.Text = reader.Item(17)
                cmbcountry.Text = reader.Item(18)
                DateTimePicker2.Text = reader.Item(19)
                txthusbandname.Text = reader.Item(20)
                cmbpatienttype.Text = reader.Item(21)
                txtaadharno.Text = reader.Item(22)
                txtidnoother.Text = reader.Item(23)
                cmbotheridtype.Text = reader.Item(24)
                txtremarks.Text = reader.Item(25)
                RichTextBox2dia.Text = reader.Item(26)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' An update deletes the row and inserts it again under the same entry number. If
                ' either step throws, both are rolled back and the old row stays, then the catch
                ' shows the message.
                Dim tr As OleDbTransaction = cnt.BeginTransaction()
                Try
                    ' Each command is given the transaction because OLE DB refuses to run a
                    ' command on a connection with a pending transaction unless its Transaction is
                    ' set.
                    cmd = New OleDbCommand("delete from deathcer where entryno=?", cnt, tr)
                    cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                    cmd.ExecuteNonQuery()
                    ' The reinserted row takes its entry number from cmbentryno, so the record
                    ' keeps its number.
                    cmd = New OleDbCommand("insert into deathcer values(?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?)", cnt, tr)
                    AddParameters(cmd, datetimepicker1entry.Value.ToString("dd-MMM-yyyy"), cmbentryno.Text, cmbregno.Text, txtthisis.Text, cmbgender.Text, DateTimePicker1deathdate.Text, txtplace.Text, txtfather.Text, txtmother.Text, txtdeasease.Text, txtcouseofdeath.Text, txtnameofapplicant.Text, txtaddressofapp.Text, txtmob.Text, txtregno.Text, DateTimePicker1.Text, txtdist.Text, cmbstatename.Text, cmbcountry.Text, DateTimePicker2.Text, txthusbandname.Text, cmbpatienttype.Text, txtaadharno.Text, txtidnoother.Text, cmbotheridtype.Text, txtremarks.Text, RichTextBox2dia.Text)
                    cmd.ExecuteNonQuery()
                    tr.Commit()
                Catch
                    tr.Rollback()
                    Throw
                End Try
                ' reporta is rebuilt after the commit and outside the transaction, so a failure
                ' here leaves the updated deathcer row in place and only shows the message.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35) values(?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?)", cnt)
                AddParameters(cmd, homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, cmbgender.Text, txtthisis.Text, txtfather.Text, txtmother.Text, txtplace.Text, DateTimePicker1deathdate.Text, txtdeasease.Text, txtplace.Text, txtcouseofdeath.Text, txtnameofapplicant.Text, txtaddressofapp.Text, txtmob.Text, txtregno.Text, cmbentryno.Text, txtdist.Text, cmbstatename.Text, cmbcountry.Text, DateTimePicker2.Text, txthusbandname.Text, cmbpatienttype.Text, txtadmitdate.Text, txtadmittime.Text, txtaadharno.Text, txtidnoother.Text, cmbotheridtype.Text, txtremarks.Text, RichTextBox2dia.Text, txtageyear.Text, txtagemonth.Text, txtagedays.Text, txtpatientadd1.Text)
                cmd.ExecuteNonQuery()
                deathcertificateview.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Removes every deathcer row with this entry number, then resets the main fields
                ' to "0" and returns the form to new-entry mode with save visible again.
                cmd = New OleDbCommand("delete from deathcer where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.ExecuteNonQuery()
                cmbregno.Text = 0
                txtthisis.Text = 0
                cmbgender.Text = 0
                txtplace.Text = 0
                txtfather.Text = 0
                txtmother.Text = 0
                txtdeasease.Text = 0
                txtcouseofdeath.Text = 0
                txtnameofapplicant.Text = 0
                txtaddressofapp.Text = 0
                txtmob.Text = 0
                txtregno.Text = 0
                Button2.Hide()
                Button3.Hide()
                Button4.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtcity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdist.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdist.TextChanged

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbstatename.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstatename.SelectedIndexChanged

    End Sub

    Private Sub cmbcountry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountry.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbcountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountry.SelectedIndexChanged

    End Sub

    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter from DateTimePicker2 moves on to txtplace, ending the explicit jumps that
            ' start at the death-date picker.
            txtplace.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' RichTextBox1 is visible exactly while CheckBox1 is checked, matching the hidden state
        ' set on load.
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub
End Class
