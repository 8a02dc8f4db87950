' Lets the user edit an existing room booking and refreshes the booking report grid. Pressing
' Enter in the registration-number box fills the patient fields from the registration table and
' puts the highest bill number in txtregmaxbillno. BTNEDIT_Click needs that bill number for its
' discharge check, then replaces the roombooking row in one transaction and can fill reporta for
' printing. deleteupload reloads the grid on tortanix.roombookingreport and totals the room
' charges. All database work shares the cmd, reader and cnt members, so each reader has to be
' closed before the next command runs.
Partial Public Class Roombooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can bind their CheckedChanged
    ''' handlers.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Clears and refills DataGridView1testbooking on the report form and sums roomcharge into
    ''' txttotal. If cmbshowtype reads "ALL", every booking is loaded; any other value limits the
    ''' rows to the admission dates between the two pickers. Both branches sort by ipdno.
    ''' </summary>
    Public Sub deleteupload()
        tortanix.roombookingreport.DataGridView1testbooking.Show()
        If tortanix.roombookingreport.cmbshowtype.Text = "ALL" Then
            Try
                ' Sets the total back to zero before the loop, so repeated calls do not keep
                ' adding to an old sum.
                tortanix.roombookingreport.txttotal.Text = 0
                tortanix.roombookingreport.DataGridView1testbooking.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking order by ipdno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A "-" is put in the seventh grid column, which shifts reader columns 6 to 12
                    ' one place to the right. The grid therefore needs 14 columns in this order.
                    tortanix.roombookingreport.DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' Keeps a running total: Val reads the current text and the row's roomcharge
                    ' is added to it. For example, a total of "150" and a charge of 200 give
                    ' "350".
                    tortanix.roombookingreport.txttotal.Text = Val(tortanix.roombookingreport.txttotal.Text) + reader(5)
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader on failure so that the next command on cnt is not
                ' blocked by a reader that is still open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                tortanix.roombookingreport.txttotal.Text = 0
                tortanix.roombookingreport.DataGridView1testbooking.Rows.Clear()
                ' Jet/Access date literals go between # signs and are read month-first, which is
                ' why the format is MM-dd-yyyy; 5 March 2024 becomes #03-05-2024#. BETWEEN
                ' includes both end dates.
                cmd = New OleDb.OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where dateadmitt between #" & tortanix.roombookingreport.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & tortanix.roombookingreport.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by ipdno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    tortanix.roombookingreport.DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    tortanix.roombookingreport.txttotal.Text = Val(tortanix.roombookingreport.txttotal.Text) + reader(5)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Ticking CheckBox1 shows TabControl1 and unticking it hides it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TabControl1.Show()
        Else
            TabControl1.Hide()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Saves a booking by deleting the row for this ipdno and inserting it again with every field.
    ''' A booking is refused when dischargebill has a row for the current bill number whose
    ''' regnoipd equals the entered registration number, or when that check fails.
    ''' </summary>
    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        ' An empty registration number stops the edit before any database call is made.
        If txtregnumber.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Return
        End If

        Try
            ' Reads every regnoipd listed under the current bill number. For example, if bill 12
            ' lists registrations 45 and 46 and 46 was entered, the edit is blocked. The
            ' comparison converts the database value against the text box string at run time.
            cmd = New OleDb.OleDbCommand("select regnoipd from dischargebill where regbillno=?", cnt)
            ' txtregmaxbillno is filled by pressing Enter in txtregnumber. If that lookup was not
            ' run for this patient, the check uses whatever bill number is still in the box.
            cmd.Parameters.AddWithValue("?", Me.txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = Me.txtregnumber.Text Then
                    MsgBox(" <- Sorry No Update/Delete Becouse Patient ' DISCHARGE ' ->")
                    ' The reader is closed before returning because cmd and reader are shared with
                    ' every other query in the form.
                    reader.Close()
                    Return
                End If
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
            Return
        End Try


        ' Starts as Nothing so the Catch block can tell whether a transaction is still pending.
        Dim tr As OleDb.OleDbTransaction = Nothing
        Try
            ' The delete and the insert share one transaction. If the insert fails, the rollback
            ' brings back the deleted row instead of losing the booking.
            tr = cnt.BeginTransaction()
            cmd = New OleDb.OleDbCommand("delete from roombooking where ipdno=?", cnt)
            ' OleDb rejects a command on a connection with a pending transaction unless the
            ' command is given that transaction, so both commands set it.
            cmd.Transaction = tr
            cmd.Parameters.AddWithValue("?", Me.cmbipdentrynumber.Text)
            cmd.ExecuteNonQuery()
            Dim st As String = ""
            ' OleDb binds "?" placeholders by position, not by name. The 24 AddWithValue calls
            ' below must therefore follow the roombooking column order exactly.
            st = "insert into roombooking values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"

            cmd = New OleDb.OleDbCommand(st, cnt)
            cmd.Transaction = tr
            cmd.Parameters.AddWithValue("?", Me.cmbipdentrynumber.Text)
            ' The admission date is stored as text in dd-MMM-yyyy form, for example 05-Mar-2024.
            cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Value.ToString("dd-MMM-yyyy"))
            cmd.Parameters.AddWithValue("?", txtregnumber.Text)
            cmd.Parameters.AddWithValue("?", Me.cmbroomtype.Text)
            cmd.Parameters.AddWithValue("?", Me.Cmbroomname.Text)
            cmd.Parameters.AddWithValue("?", txtroomcharge.Text)
            cmd.Parameters.AddWithValue("?", "0")
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtcity.Text)
            cmd.Parameters.AddWithValue("?", txtstate.Text)
            cmd.Parameters.AddWithValue("?", txtmob1.Text)
            cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
            cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Value.ToString("dd-MMM-yyyy"))
            cmd.Parameters.AddWithValue("?", txtheight.Text)
            cmd.Parameters.AddWithValue("?", txtmail.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", txtweight.Text)
            cmd.Parameters.AddWithValue("?", txtroomno.Text)
            ' Records the logged-in user shown on homepage as the one who saved the change.
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", lblnewtime.Text)
            cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.ExecuteNonQuery()
            tr.Commit()
            ' Cleared after Commit so that a failure in the printing steps below does not try to
            ' roll back a transaction that has already been committed.
            tr = Nothing
            If MsgBox("UPDATE SUCCESS-> DO YOU WANT TO PRINT ..... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
                lbloldtime.Text = lblnewtime.Text

                ' reporta is emptied so it holds only this booking for the printout. These steps
                ' run outside the transaction, so an error here shows a message but keeps the
                ' saved booking.
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' Lists 28 target columns, with r15 absent. The 28 values below are bound in that
                ' same order.
                st = "insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"


                cmd = New OleDb.OleDbCommand(st, cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                cmd.Parameters.AddWithValue("?", Me.lblusermake.Text)
                cmd.Parameters.AddWithValue("?", txtregnumber.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", txtdepartment.Text)
                cmd.Parameters.AddWithValue("?", txtpatienttype.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", cmbipdentrynumber.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtconsulantname.Text)
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Text)
                cmd.Parameters.AddWithValue("?", Me.Cmbroomname.Text)
                cmd.Parameters.AddWithValue("?", Me.txtroomcharge.Text)
                cmd.Parameters.AddWithValue("?", lblnewtime.Text)
                cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", txtrelation.Text)
                ' Builds a reference from the admission year, bill number and registration number.
                ' For example, year 2024, bill 12 and registration 46 give "2024/12/46".
                cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregnumber.Text)
                cmd.ExecuteNonQuery()
                printshow.Label1printshow.Text = "roombooking"
                AddOwnedForm(printshow)
                printshow.Show()

            End If
        Catch ex As Exception
            ' Rolls back only while the delete/insert transaction is still open. After a commit,
            ' tr is Nothing and nothing is undone.
            If tr IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

    End Sub

    ''' <summary>
    ''' Ticking CheckBox4 shows GroupBox3 and unticking it hides it.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            GroupBox3.Show()
        Else
            GroupBox3.Hide()
        End If

    End Sub

    Private Sub txtpatientregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientregno.TextChanged

    End Sub

    ''' <summary>
    ''' Ticking CheckBox2 shows groupparyinfo1 and unticking it hides it.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            groupparyinfo1.Show()
        Else
            groupparyinfo1.Hide()
        End If
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Ticking CheckBox6 shows RichTextBox1 and unticking it hides it.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Finds the registration row whose regid equals cmbipdentrynumber and copies columns 23 to 25
    ''' into department, consultant and patient type. If several rows match, the last one wins. If
    ''' none match, the fields keep their old values. The indexes depend on the column order of
    ''' registration.
    ''' </summary>
    Private Sub cmbregnoprevies_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        cmd = New OleDb.OleDbCommand("select * from registration where regid=?", cnt)
        cmd.Parameters.AddWithValue("?", Me.cmbipdentrynumber.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            Me.txtdepartment.Text = reader(23)
            Me.txtconsulantname.Text = reader(24)
            Me.txtpatienttype.Text = reader(25)

        End While
        reader.Close()


    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Escape moves focus back to the admission date. Enter either opens the registration picker or
    ''' loads the entered patient.
    ''' </summary>
    Private Sub txtregnumber_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregnumber.KeyDown
        If e.KeyCode = Keys.Escape Then
            datetimepicker1admitt.Select()
            Return
        End If
        If e.KeyCode = Keys.Enter Then

            ' When no number is typed, roombookingregnolist opens showing the cached registration
            ' table from suggest.ds.
            If Me.txtregnumber.Text = "" Then
                Dim f As New roombookingregnolist
                AddOwnedForm(f)
                f.Show()

                f.DataGridView1.DataSource = suggest.ds.Tables("registration")
                ' The widths are set after DataSource is assigned, because the grid creates its
                ' columns when it is bound.
                f.DataGridView1.Columns(0).Width = 100
                f.DataGridView1.Columns(1).Width = 400

                suggest.sign = 0

            Else

                Try


                    ' Each field is filled with "-" first, so no data from the previous patient
                    ' remains if no row matches. The txtname check further down uses that "-" as
                    ' its not-found signal.
                    txtname.Text = "-"
                    txtrelation.Text = "-"
                    txtaddress1.Text = "-"
                    txtcity.Text = "-"
                    txtstate.Text = "-"
                    txtmob1.Text = "-"
                    txtnameofrelation.Text = "-"
                    txtage.Text = "-"
                    cmbgender.Text = "-"
                    txtheight.Text = "-"
                    txtweight.Text = "-"

                    txtconsulantname.Text = "-"
                    txtmanualregno.Text = "-"
                    ' Val reads the leading number in the text: "46abc" gives 46 and "abc" gives
                    ' 0. Because of select *, the reader indexes below depend on the column layout
                    ' of registration.
                    cmd = New OleDb.OleDbCommand("select * from registration where regid=" & Val(Me.txtregnumber.Text) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The ordinal indexes (5 to 19, 24 and 36) follow the column positions of
                        ' registration. If a column is added or moved, each of these must be
                        ' updated.
                        txtname.Text = reader(5)

                        txtrelation.Text = reader(6)
                        txtaddress1.Text = reader(8)
                        txtcity.Text = reader(9)
                        txtstate.Text = reader(10)
                        txtmob1.Text = reader(12)
                        txtnameofrelation.Text = reader(7)
                        txtage.Text = reader(16)
                        cmbgender.Text = reader(17)
                        txtheight.Text = reader(18)
                        txtweight.Text = reader(19)
                        txtconsulantname.Text = reader(24)
                        txtmanualregno.Text = reader(36)

                    End While
                    reader.Close()
                Catch ex As Exception
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
                Try
                    ' Takes the highest regbillno for this registration as the current bill.
                    ' BTNEDIT_Click uses it for the discharge check and stores it as the last
                    ' insert value.
                    cmd = New OleDb.OleDbCommand("select max(regbillno) from registration where regid=" & Val(Me.txtregnumber.Text) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        txtregmaxbillno.Text = reader(0)
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' If txtname still shows "-", no registration row was loaded, so focus goes back to
            ' the number box. Otherwise it moves on to the room type.
            If txtname.Text = "-" Then
                MsgBox("<-- Please Seach Registration No Correct -->")
                txtregnumber.Select()
                Return
            End If
            cmbroomtype.Select()


        End If

    End Sub


    Private Sub txtregnumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtregnumber.KeyPress

    End Sub


    Private Sub txtregnumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregnumber.TextChanged

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmanualregno.TextChanged

    End Sub

    Private Sub cmbgender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    Private Sub txtnameofrelation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnameofrelation.TextChanged

    End Sub
End Class
