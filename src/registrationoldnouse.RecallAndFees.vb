' Recalls an earlier registration by its id, loads that patient's latest bill into the form,
' optionally recomputes the age, and lists the id's bills from the current and previous tables. It
' also keeps the fee totals, paid amount and dues in step for both the new-entry and edit panels
' as their boxes change, moves a payment between cash and online, and writes payment details back.
' Every query goes through the shared connection.cmd and connection.reader on connection.cnt, so
' each handler replaces the command and must close its reader before the next command runs on that
' connection. Enter keys move focus along a fixed order of boxes.
Imports System.Data.OleDb
Imports System.Text
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.Excel

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter runs three separate Try blocks in order. Each shows its own error and lets the later
    ''' blocks still run. The second block reads the bill number that the first block put in
    ''' lblmaxregno, so the order must stay.
    ''' </summary>
    Private Sub txtpreviesyear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpreviesyear.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Val turns non-numeric id text into 0. MAX with no GROUP BY always returns one
                ' row, so when the id has no bills, the row holds NULL and the label gets empty
                ' text. The next step reads that with Val as 0.
                connection.cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtpreviesyear.Text))
                connection.reader = connection.cmd.ExecuteReader()
                ' The aggregate gives exactly one row, so this loop body runs once.
                While connection.reader.Read()
                    lblmaxregno.Text = connection.reader(0).ToString()
                End While
                ' The reader is closed before the next block, which opens another command on the
                ' same shared connection.
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                lblmaxregno.Text = ""
            End Try

            Try

                Dim ds As New DataSet
                Dim SQL As String = ""
                Dim DA As OleDbDataAdapter
                Dim cb As OleDbCommandBuilder

                ' The row is selected by bill number alone. namepatient and address1 appear twice
                ' in the list, as items 1–2 and again as 22–23, so those two boxes are written
                ' twice with the same values.
                SQL = "select regdate,namepatient,address1,mob1,typeofpatient,selectgroup,nameofgroup,address2,city,state,occupation,dateofbirth,age,sex,height,weight,remarks,paidfee,diagnosis,consltant,patienttype,barcodeno,namepatient,address1,manualregno,regid from registrationprevies where regbillno=?"
                DA = New OleDbDataAdapter(SQL, connection.cnt)
                ' If the lookup above failed, the label is cleared, so no bill from an earlier
                ' lookup is loaded.
                DA.SelectCommand.Parameters.AddWithValue("?", Val(lblmaxregno.Text))
                cb = New OleDbCommandBuilder(DA)
                DA.Fill(ds, "registration")
                ' When no row matches, Rows(0) throws and the Catch shows the message before any
                ' box is filled. A DBNull in any column is shown as empty text.
                DateTimePicker2pre.Text = ds.Tables(0).Rows(0).Item(0) & ""
                txtname.Text = ds.Tables(0).Rows(0).Item(1) & ""
                txtaddress1.Text = ds.Tables(0).Rows(0).Item(2) & ""
                txtmob1.Text = ds.Tables(0).Rows(0).Item(3) & ""
                cmbcatogryofpatient.Text = ds.Tables(0).Rows(0).Item(4) & ""
                cmbselectrelation.Text = ds.Tables(0).Rows(0).Item(5) & ""
                txtnameofrelation.Text = ds.Tables(0).Rows(0).Item(6) & ""
                txtaddress2.Text = ds.Tables(0).Rows(0).Item(7) & ""
                txtcity.Text = ds.Tables(0).Rows(0).Item(8) & ""
                txtstate.Text = ds.Tables(0).Rows(0).Item(9) & ""
                cmboccupation.Text = ds.Tables(0).Rows(0).Item(10) & ""
                datetimetxtdateofbirth.Text = ds.Tables(0).Rows(0).Item(11) & ""
                txtyear.Text = ds.Tables(0).Rows(0).Item(12) & ""
                cmbsexedit.Text = ds.Tables(0).Rows(0).Item(13) & ""
                txtheight.Text = ds.Tables(0).Rows(0).Item(14) & ""
                txtweight.Text = ds.Tables(0).Rows(0).Item(15) & ""
                txtremarks.Text = ds.Tables(0).Rows(0).Item(16) & ""
                txtpaidfee.Text = ds.Tables(0).Rows(0).Item(17) & ""
                cmbdiagnosis.Text = ds.Tables(0).Rows(0).Item(18) & ""
                cmbconsltantby.Text = ds.Tables(0).Rows(0).Item(19) & ""
                cmbpatienttype.Text = ds.Tables(0).Rows(0).Item(20) & ""
                txtbarcode.Text = ds.Tables(0).Rows(0).Item(21) & ""
                txtname.Text = ds.Tables(0).Rows(0).Item(22) & ""
                txtaddress1.Text = ds.Tables(0).Rows(0).Item(23) & ""
                txtmanualregno.Text = ds.Tables(0).Rows(0).Item(24) & ""
                ' The registration id comes from the last column, regid, not from the id typed
                ' into txtpreviesyear.
                txtregno.Text = ds.Tables(0).Rows(0).Item(25) & ""


                ' Age is worked out as differences of day, month and year, borrowing a month or a
                ' year when the day or month comes out negative. For birth 20-11-1990 and
                ' registration 05-03-2024, this gives days 14, months 3 and year 33. It replaces
                ' the stored age loaded at item 12.
                If CheckBox3.Checked = True Then
                    txtddold.Text = 0
                    txtddtoday.Text = 0
                    txtdays.Text = 0
                    ' Age is measured from the birth date just loaded up to the value of
                    ' DATETIMEPIKERreg, not the loaded registration date in DateTimePicker2pre.
                    ' Each part is taken as formatted text and read back with Val.
                    txtddold.Text = datetimetxtdateofbirth.Value.ToString("dd")
                    txtddtoday.Text = DATETIMEPIKERreg.Value.ToString("dd")

                    txtdays.Text = (Val(txtddtoday.Text)) - (Val(txtddold.Text))
                    txtmonthold.Text = 0
                    txtmonthtoday.Text = 0
                    txtmonth.Text = 0
                    txtmonthold.Text = datetimetxtdateofbirth.Value.ToString("MM")
                    txtmonthtoday.Text = DATETIMEPIKERreg.Value.ToString("MM")
                    txtmonth.Text = Val(txtmonthtoday.Text) - Val(txtmonthold.Text)
                    txtyearold.Text = 0
                    txtyeartoday.Text = 0
                    txtyear.Text = 0
                    txtyearold.Text = datetimetxtdateofbirth.Value.ToString("yyyy")
                    txtyeartoday.Text = DATETIMEPIKERreg.Value.ToString("yyyy")
                    txtyear.Text = Val(txtyeartoday.Text) - Val(txtyearold.Text)
                    If Val(txtdays.Text) < 0 Then
                        ' The borrowed days are the length of the month before the registration
                        ' month. A March 2024 registration borrows 29, the days of February 2024.
                        ' AddMonths(-1) from a January date gives December of the year before, so
                        ' the year rolls back correctly.
                        txtdays.Text = Val(txtdays.Text) + Date.DaysInMonth(DATETIMEPIKERreg.Value.AddMonths(-1).Year, DATETIMEPIKERreg.Value.AddMonths(-1).Month)
                        txtmonth.Text = Val(txtmonth.Text) - 1
                    End If
                    ' The month borrow comes after the day borrow, so a day borrow that takes the
                    ' month from 0 to -1 is also handled. Birth 20-03-2000 with registration
                    ' 05-03-2024 gives days -15+29=14 and month 0-1=-1, then 11, with year 23.
                    If Val(txtmonth.Text) < 0 Then
                        txtmonth.Text = Val(txtmonth.Text) + 12
                        txtyear.Text = Val(txtyear.Text) - 1
                    End If
                End If


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                ' The grid is cleared first, so pressing Enter again does not stack rows. Rows
                ' from registration come first and rows from registrationprevies are appended
                ' after them. Each group is sorted by bill number, but the grid as a whole is not.
                ' Each row fills the first three columns with date, id and bill number.
                Me.DataGridView3.Rows.Clear()

                connection.cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=? order by regbillno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtpreviesyear.Text))
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2))
                End While
                connection.reader.Close()


                connection.cmd = New OleDbCommand("select regdate,regid,regbillno from registrationprevies where regid=? order by regbillno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtpreviesyear.Text))
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2))
                End While
                connection.reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Focus moves to the name box after all three steps, even when some of them failed.
            txtname.Select()

        End If
    End Sub

    Private Sub txtpreviesyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpreviesyear.TextChanged

    End Sub

    Private Sub txtduesamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtduesamt.TextChanged

    End Sub

    Private Sub txtdiscountamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscountamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcashpay.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Digits (codes 48–57) pass. Backspace (8) and the decimal point (46) are let through. Every
    ''' other key is swallowed.
    ''' </summary>
    Private Sub txtdiscountamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdiscountamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then ' The Ascii value of the Back Space Key is 08
                e.Handled = True
            End If
        End If

        ' A second decimal point is refused whenever the text already holds one. The check looks
        ' at the whole text, even if the existing point is selected and about to be replaced.
        If Asc(e.KeyChar) = 46 And txtdiscountamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Dues are the total minus the paid amount plus the discount, so they can go negative. With
    ''' total 500, cash 200, other 100 and discount 50, paid is 300 and dues are 150. A discount of
    ''' 250 would give -50.
    ''' </summary>
    Private Sub txtdiscountamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscountamt.TextChanged
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtduesamtedit.TextChanged

    End Sub

    Private Sub txtdiscountamtedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscountamtedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcashpayedit.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' The edit panel recomputes only while CheckBox8 is checked. Otherwise the paid and dues boxes
    ''' keep whatever values they hold.
    ''' </summary>
    Private Sub txtdiscountamtedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscountamtedit.TextChanged
        If CheckBox8.Checked = True Then
            txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)
            txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
        End If
    End Sub

    ''' <summary>
    ''' CheckBox8 turns on or off the fee boxes and GroupBox1 together, matching the CheckBox8 test
    ''' that gates the edit recomputes.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            txtregfeeedit.Enabled = True
            txtdrfeeedit.Enabled = True
            GroupBox1.Enabled = True
        Else
            GroupBox1.Enabled = False
            txtregfeeedit.Enabled = False
            txtdrfeeedit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The registration-fee and doctor-fee edit handlers write txtviewedit. A changed Text raises
    ''' this handler, so paid and dues follow a fee edit whenever CheckBox8 is checked.
    ''' </summary>
    Private Sub txtviewedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtviewedit.TextChanged
        If CheckBox8.Checked = True Then
            txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)
            txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
        End If
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    Private Sub txtregfee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregfee.TextChanged
        ' While CheckBox9 is unchecked, the total is the registration fee alone, and the doctor's
        ' fee is ignored. Toggling CheckBox9 runs this same recompute.
        If CheckBox9.Checked = False Then
            txtviewfee.Text = Val(txtregfee.Text)
        Else
            txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
        End If
        ' The paid amount is always rebuilt from cash plus other. It is never taken from
        ' txtpaidfee itself, so typing into that box directly is overwritten on the next fee
        ' change.
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    ''' <summary>
    ''' Works like the registration-fee handler. With CheckBox9 unchecked, editing the doctor fee
    ''' leaves the total unchanged but still recomputes paid and dues.
    ''' </summary>
    Private Sub txtdrfee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdrfee.TextChanged
        If CheckBox9.Checked = False Then
            txtviewfee.Text = Val(txtregfee.Text)
        Else
            txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
        End If
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    Private Sub Label155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The edit totals follow CheckBox10, not CheckBox9. Unlike the CheckBox8 recomputes, this runs
    ''' whether or not CheckBox8 is checked. Only dues are recomputed here; the paid amount is used
    ''' as it stands.
    ''' </summary>
    Private Sub txtdrfeeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdrfeeedit.TextChanged
        If CheckBox10.Checked = False Then
            txtviewedit.Text = Val(txtregfeeedit.Text)
        Else
            txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)
        End If
        txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
    End Sub

    Private Sub txtregfeeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregfeeedit.TextChanged
        If CheckBox10.Checked = False Then
            txtviewedit.Text = Val(txtregfeeedit.Text)
        Else
            txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)
        End If
        txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
    End Sub


    ''' <summary>
    ''' Both branches of the total rule apply at once when the box is toggled, without waiting for a
    ''' fee to change.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        txtregfee_TextChanged(sender, e)
    End Sub

    Private Sub Label143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label143leedit.Click

    End Sub

    ''' <summary>
    ''' Enter moves focus from right eye to left eye, then to cash pay.
    ''' </summary>
    Private Sub txtrighteye_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrighteye.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlefteye.Select()
        Else
        End If
    End Sub

    Private Sub txtrighteye_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrighteye.TextChanged

    End Sub

    Private Sub txtlefteye_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlefteye.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcashpay.Select()
        Else
        End If
    End Sub

    Private Sub txtlefteye_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlefteye.TextChanged

    End Sub

    Private Sub txtrighteyeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrighteyeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlefteyeedit.Select()
        Else
        End If
    End Sub

    Private Sub txtrighteyeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrighteyeedit.TextChanged

    End Sub

    ''' <summary>
    ''' With CheckBox8 off, the fee fields are locked, so Enter skips the payment box and goes to
    ''' Button3.
    ''' </summary>
    Private Sub txtlefteyeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlefteyeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CheckBox8.Checked = True Then
                txtcashpayedit.Select()

            Else
                Button3.Select()
            End If
        Else
        End If
    End Sub

    Private Sub txtlefteyeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlefteyeedit.TextChanged

    End Sub


    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then

            GroupBox5.Show()

        Else
            GroupBox5.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Moves the whole amount from one mode to the other and zeroes the source. The target is
    ''' overwritten, not added to. With cash 100 and online 300, ONLINE TO CASH leaves cash 300 and
    ''' online 0. The source is read with Val, so empty or non-numeric text counts as 0.
    ''' </summary>
    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        If ComboBox17.Text = "ONLINE TO CASH" Then

            ' Zero, empty or non-numeric text all count as 0 here, so the swap is refused with a
            ' message and neither box changes.
            If Val(txtotherreceiveedit.Text) = 0 Then
                MsgBox("< Sorry No Formula Run >")
                Exit Sub
            Else
                ' The raw text is copied, not a number, so the target shows exactly what was typed
                ' in the source, such as "300.50".
                txtcashpayedit.Text = txtotherreceiveedit.Text
                txtotherreceiveedit.Text = 0

            End If
        End If

        If ComboBox17.Text = "CASH TO ONLINE" Then

            If Val(txtcashpayedit.Text) = 0 Then
                MsgBox("< Sorry No Formula Run >")
                Exit Sub
            Else
                txtotherreceiveedit.Text = txtcashpayedit.Text
                txtcashpayedit.Text = 0

            End If
        End If
    End Sub

    ''' <summary>
    ''' The confirmation box comes before the write; only Yes updates anything. Only the two payment
    ''' amounts, the payment type and the TextBox19 value are written. The row is matched on both
    ''' the searched registration id and the bill number. If no row matches, zero rows change and no
    ''' message is shown.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            connection.cmd = New OleDbCommand("update registration set cashreceive=?,otherreceive=?,othertype=?,chddno=? where regid=? and regbillno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Val(txtcashpayedit.Text))
            connection.cmd.Parameters.AddWithValue("?", Val(txtotherreceiveedit.Text))
            connection.cmd.Parameters.AddWithValue("?", ComboBox18.Text)
            connection.cmd.Parameters.AddWithValue("?", TextBox19.Text)
            connection.cmd.Parameters.AddWithValue("?", Val(cmbsearchregnoedit.Text))
            connection.cmd.Parameters.AddWithValue("?", Val(txtbillnoedit.Text))
            connection.cmd.ExecuteNonQuery()
        End If


    End Sub

    Private Sub lblregtime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblregtime.ValueChanged

    End Sub


    ''' <summary>
    ''' The list is cleared before loading, so checking the button again does not duplicate names.
    ''' Each name comes from the second column of diagnosticname. The handler also runs on uncheck,
    ''' but the test skips the reload then.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            cmbdiagnosisedit.Items.Clear()
            cmbdiagnosisedit.Enabled = True
            connection.cmd = New OleDbCommand("select * from diagnosticname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                cmbdiagnosisedit.Items.Add(connection.reader(1))

            End While
            connection.reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' This does the same load as RadioButton6, but fills the new-entry diagnosis box instead of
    ''' the edit one.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        If RadioButton7.Checked = True Then
            cmbdiagnosis.Items.Clear()
            cmbdiagnosis.Enabled = True
            connection.cmd = New OleDbCommand("select * from diagnosticname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                cmbdiagnosis.Items.Add(connection.reader(1))

            End While
            connection.reader.Close()
        End If
    End Sub

    Private Sub DataGridView1refby_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' An empty referrer is set to "SELF" before focus moves to the patient category, so the field
    ''' is never left blank when leaving by Enter.
    ''' </summary>
    Private Sub DataGridView1refby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If cmbrefby.Text = "" Then
                cmbrefby.Text = "SELF"
            End If
            cmbcatogryofpatient.Select()
        End If

    End Sub

    ''' <summary>
    ''' Both ends of the range are the same day, taken from the homepage form's picker, so the
    ''' report lists only that single date. The date is written as MM-dd-yyyy between # marks, the
    ''' date literal form the OleDb SQL here uses. The grid is cleared first so each click shows a
    ''' fresh list.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Me.DataGridView1registrationrpt.Rows.Clear()
        connection.cmd = New OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where regdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read()
            DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
        End While
        connection.reader.Close()
    End Sub

    Private Sub txtdisper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged

    End Sub



    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click


    End Sub


    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' CellClick runs for a click anywhere in a cell, not only on its content. So any cell of the
    ''' grid starts patientinfosearch, while the content-click handler below does nothing.
    ''' </summary>
    Private Sub DataGridView2showregdetails_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2showregdetails.CellClick
        patientinfosearch()

    End Sub

    Private Sub DataGridView2showregdetails_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2showregdetails.CellContentClick

    End Sub

End Class
