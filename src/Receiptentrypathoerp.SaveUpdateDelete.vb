' Records, edits and deletes pathology receipts in the moneyreceiptamt table, each with a matching
' receipttype row that carries the same entry number. The operator enters a registration number,
' which fills the patient name, address and mobile from registration. Choosing a service fills the
' amount from whichever price table lists it, and the TextChanged handlers keep the net amount
' equal to amount minus discount. Save takes the next recno as max(recno)+1, inserts both rows and
' can call receiptprint, which rebuilds the reporta table as one row for printshow. The handlers
' share the form's cmd and reader fields over the cnt connection, and close each reader after its
' loop before the next command runs.
Imports System.Data.OleDb
Partial Public Class receiptentrypathoerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter in remarks is the last step of the keyboard chain: it moves the yellow highlight and
    ''' the focus to the OK button.
    ''' </summary>
    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtremarks.BackColor = Color.White
            btnok.BackColor = Color.Yellow
            btnok.Select()
        End If

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles txtremarks.TextChanged

    End Sub

    ''' <summary>
    ''' Save. Checks run in this order: sample entry number, amount, then registration bill number.
    ''' Only the literal "0" in the bill-number box stops the save here.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles btnok.Click
        If txtadjustno.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Sample Entry No"
            txtadjustno.Select()
        ElseIf txtamount.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Amount"
            txtamount.Select()
        ElseIf txtmaxbillno.Text = "0" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Registration Bill No"
            txtmaxbillno.Select()

        Else

            ' Any exception from numbering, either insert or printing is shown in a message box.
            ' The entry fields are then not cleared, but the refresh after End Try still runs.
            Try
                'MONEYRECEAMT ENTRY
                cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
                ' The receipt number is read again just before the insert, so a number shown
                ' earlier is replaced. MAX over an empty table returns NULL, giving 1; if the
                ' highest recno is 57, the new receipt gets 58.
                reader = cmd.ExecuteReader
                While reader.Read

                    If IsDBNull(reader(0)) Then
                        txtentryno.Text = 1
                    Else
                        txtentryno.Text = reader(0)
                    End If
                End While
                reader.Close()

                ' This check comes after the number is read but before any write, so Exit Sub
                ' leaves both tables untouched. Because it leaves the whole Sub, the refresh after
                ' the Try is skipped.
                If cmbcashcredit.Text = "" Then
                    AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Please Select Cash/Other"
                    cmbcashcredit.Select()
                    Exit Sub
                End If
                ' For CASH the whole net amount is booked as cash: amount 500 and discount 50 give
                ' net 450, so cashpay is 450 and otherpay is 0. Any other mode keeps the split the
                ' operator typed.
                If cmbcashcredit.Text = "CASH" Then
                    txtotherpay.Text = 0
                    txtcashpay.Text = txtnetrecamt.Text
                Else
                End If

                ' OleDb binds ? markers by position, so the AddWithValue calls must follow the
                ' table's column order exactly. Literals fill the fifth slot (0) and the fifteenth
                ' ('RECEIPT_PATHO'), leaving 18 markers for the 18 values below, all passed as
                ' text.
                cmd = New OleDbCommand("insert into moneyreceiptamt values(?,?,?,?,0,?,?,?,?,?,?,?,?,?,'RECEIPT_PATHO',?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
                cmd.Parameters.AddWithValue("?", cmbcashcredit.Text)
                cmd.Parameters.AddWithValue("?", txtpateintname.Text)
                cmd.Parameters.AddWithValue("?", txtamount.Text)
                cmd.Parameters.AddWithValue("?", txtdisamt.Text)
                cmd.Parameters.AddWithValue("?", txtnetrecamt.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Label9.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", cmbbank.Text)
                cmd.Parameters.AddWithValue("?", txtchddno.Text)
                cmd.Parameters.AddWithValue("?", txtadjustno.Text)
                ' The user id and time come from the login and homepage forms. They are written
                ' only here; the update below leaves them unchanged.
                cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("?", txtcashpay.Text)
                cmd.Parameters.AddWithValue("?", txtotherpay.Text)
                cmd.Parameters.AddWithValue("?", txtmaxbillno.Text)
                cmd.ExecuteNonQuery()


                ' The receipttype row ties the service and net amount to the receipt through the
                ' shared entry number. Seven markers plus the 'RECEIPT' literal; the last value is
                ' the registration bill number from txtregmaxbillno.
                cmd = New OleDbCommand("insert into receipttype values(?,?,?,?,?,?,'RECEIPT',?)", cnt)
                cmd.Parameters.AddWithValue("?", cmbservicename.Text)
                cmd.Parameters.AddWithValue("?", txtnetrecamt.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
                cmd.Parameters.AddWithValue("?", txtpateintname.Text)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                cmd.ExecuteNonQuery()


                ' paitentinfo is called only after both inserts have completed.
                paitentinfo()


                ' Printing must come before the reset below, because receiptprint reads the
                ' amounts, remarks and patient name straight from these boxes.
                If MsgBox("DO YOU WANT TO PRINT .....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    receiptprint()


                End If

                ' After a save the amounts, patient name, remarks and cheque number are cleared
                ' and the mode returns to CASH. The registration number and service stay, ready
                ' for a second receipt for the same patient.
                GroupBox2.Hide()

                txtdisamt.Text = 0
                txtnetrecamt.Text = 0
                txtpateintname.Text = ""
                txtremarks.Text = ""
                txtchddno.Text = ""
                txtamount.Text = ""
                cmbcashcredit.Text = "CASH"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' This runs outside the Try, so it also runs after a caught error. The box then shows
            ' the next free number: 59 after 58 was saved, or the same unused number if the insert
            ' failed.
            cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            DateTimePicker1from.Select()

        End If

    End Sub
    ''' <summary>
    ''' reporta works as a one-row staging table for the print form: every row is deleted, then this
    ''' receipt is written. The registration fields are reset first, so a registration number with
    ''' no matching row prints blanks.
    ''' </summary>
    Public Sub receiptprint()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        refby = ""

        age = ""
        gender = ""
        dob = ""
        consltantdr = ""
        patienttype = ""
        manualregno = ""
        ' When several registration rows match, the last row read wins, because each pass of the
        ' loop overwrites the fields.
        cmd = New OleDbCommand("select refby,age,sex,dateofbirth,consltant,patienttype,manualregno from registration where regid=?", cnt)
        cmd.Parameters.AddWithValue("?", txtregno.Text)
        reader = (cmd.ExecuteReader())


        While reader.Read()
            refby = reader(0)
            age = reader(1)
            gender = reader(2)
            dob = reader(3)
            consltantdr = reader(4)
            patienttype = reader(5)
            manualregno = reader(6)

        End While

        reader.Close()
        ' Six columns take literals: r5 'backdues', r7, r12, r13 and r28 '0', and r22 'RECEIPT'.
        ' The remaining 31 markers match the 31 AddWithValue calls in order; r15, r26, r27 and r36
        ' to r38 are left unset.
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r28,r29,r30,r31,r32,r33,r34,r35,r39,r40,r41,r42,r43) values(?,?,?,?,'backdues',?,'0',?,?,?,?,'0','0',?,?,?,?,?,?,?,'RECEIPT',?,?,?,'0',?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
        ' Val then CStr turns the entry number into plain digits. "58" stays "58", and text with
        ' no leading number becomes "0".
        cmd.Parameters.AddWithValue("?", CStr(Val(txtentryno.Text)))
        cmd.Parameters.AddWithValue("?", cmbcashcredit.Text)
        cmd.Parameters.AddWithValue("?", txtchddno.Text)
        cmd.Parameters.AddWithValue("?", txtpateintname.Text)
        cmd.Parameters.AddWithValue("?", txtamount.Text)
        cmd.Parameters.AddWithValue("?", txtdisamt.Text)
        cmd.Parameters.AddWithValue("?", txtnetrecamt.Text)
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
        cmd.Parameters.AddWithValue("?", refby)
        cmd.Parameters.AddWithValue("?", age)
        cmd.Parameters.AddWithValue("?", gender)
        cmd.Parameters.AddWithValue("?", dob)
        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
        cmd.Parameters.AddWithValue("?", txtmob1.Text)
        cmd.Parameters.AddWithValue("?", txtregno.Text)
        cmd.Parameters.AddWithValue("?", consltantdr)
        cmd.Parameters.AddWithValue("?", manualregno)
        cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
        cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
        cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
        cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
        cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
        cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
        cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
        cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
        ' The printed bill reference is the picker's four-digit year, the registration bill number
        ' and the registration id joined by slashes. Bill 12 and registration 345 give
        ' "yyyy/12/345", with yyyy replaced by the year.
        cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text)
        cmd.Parameters.AddWithValue("?", txtrelativename.Text)
        cmd.Parameters.AddWithValue("?", txttokentno.Text)
        cmd.Parameters.AddWithValue("?", txtregnognomanual.Text)
        cmd.Parameters.AddWithValue("?", cmbservicename.Text)

        cmd.ExecuteNonQuery()
        ' The label text is set before Show, so printshow already has it when it opens.
        printshow.Label1printshow.Text = "receipt"

        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Enter in the amount box refuses an empty amount; otherwise focus moves on to the discount.
    ''' </summary>
    Private Sub TextBox4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtamount.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtamount.Text = "" Then

                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Amount"
                txtamount.Select()


                Exit Sub
            Else

            End If

            txtdisamt.Select()


        Else

        End If
    End Sub

    ''' <summary>
    ''' Val reads any non-numeric text as 0: amount "500" with an empty discount gives a net of 500,
    ''' and "12abc" counts as 12.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles txtamount.TextChanged
        txtnetrecamt.Text = Val(txtamount.Text) - Val(txtdisamt.Text)
    End Sub

    ''' <summary>
    ''' Update. The checks differ from Save: Cash/Other is tested before the bill number, and the
    ''' CASH split is applied even if the bill-number check then stops the update.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btnupdate.Click

        If txtadjustno.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Sample Entry No"
            txtadjustno.Select()
        ElseIf txtamount.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Amount"
            txtamount.Select()
        ElseIf cmbcashcredit.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Cash/Other"
            cmbcashcredit.Select()
        Else
            If cmbcashcredit.Text = "CASH" Then
                txtotherpay.Text = 0

                txtcashpay.Text = txtnetrecamt.Text


            Else

            End If
            If txtmaxbillno.Text = "0" Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Registration Bill No"
                txtmaxbillno.Select()

            Else

                Try


                    ' The WHERE clause uses the same entry number as the first SET value, so recno
                    ' itself never changes. That makes 17 positional values, 16 for SET and 1 for
                    ' WHERE.
                    cmd = New OleDbCommand("update moneyreceiptamt set recno=?,recdate=?,type=?,pateintname=?,dueamt=0,recamt=?,disamt=?,balanceamt=?,remarks=?,typeof=?,regno=?,bankname=?,ddchcardno=?,adjustno=?,adjusttype='RECEIPT_PATHO',cashpay=?,otherpay=?,regbillno=? where recno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
                    cmd.Parameters.AddWithValue("?", cmbcashcredit.Text)
                    cmd.Parameters.AddWithValue("?", txtpateintname.Text)
                    cmd.Parameters.AddWithValue("?", txtamount.Text)
                    cmd.Parameters.AddWithValue("?", txtdisamt.Text)
                    cmd.Parameters.AddWithValue("?", txtnetrecamt.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.Parameters.AddWithValue("?", Label9.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", cmbbank.Text)
                    cmd.Parameters.AddWithValue("?", txtchddno.Text)
                    cmd.Parameters.AddWithValue("?", txtadjustno.Text)
                    cmd.Parameters.AddWithValue("?", txtcashpay.Text)
                    cmd.Parameters.AddWithValue("?", txtotherpay.Text)
                    cmd.Parameters.AddWithValue("?", txtmaxbillno.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.ExecuteNonQuery()

                    ' The service line is found by entry number. The registration bill number
                    ' stored at insert is not rewritten here.
                    cmd = New OleDbCommand("update receipttype set servicename=?,amount=?,entryno=?,regno=?,receiptdate=?,patientname=? where entryno=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbservicename.Text)
                    cmd.Parameters.AddWithValue("?", txtnetrecamt.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
                    cmd.Parameters.AddWithValue("?", txtpateintname.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.ExecuteNonQuery()


                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                ' These calls sit after the Try, so they run only when the updates succeeded.
                paitentinfo()
                ipdservice.ipdserviceedit()

                If MsgBox("DO YOU WANT TO PRINT .....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' Unlike Save, a successful update leaves the fields filled and does not
                    ' refresh the entry number.
                    receiptprint()


                End If

            End If
        End If

    End Sub

    Private Sub TextBox5_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' An empty discount becomes 0, which fires txtdisamt_TextChanged and recomputes the net
    ''' amount. Focus and the highlight then move to the cheque/DD number.
    ''' </summary>
    Private Sub txtdisamt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtdisamt.Text = "" Or txtdisamt.Text = "" Then
                txtdisamt.Text = 0

            End If


            txtchddno.Select()
            txtdisamt.BackColor = Color.White
            txtchddno.BackColor = Color.Yellow
        End If
    End Sub



    ''' <summary>
    ''' Both the amount and the discount handlers use the same formula, so the net stays current
    ''' whichever box changes.
    ''' </summary>
    Private Sub txtdisamt_TextChanged(sender As Object, e As EventArgs) Handles txtdisamt.TextChanged
        txtnetrecamt.Text = Val(txtamount.Text) - Val(txtdisamt.Text)
    End Sub

    ''' <summary>
    ''' The checkbox shows or hides the picture box and the patient details group together.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked) Then
            PictureBox1.Show()
            GroupBox3.Show()

        Else
            PictureBox1.Hide()
            GroupBox3.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The fields are first set to a single space, so an unknown registration number leaves spaces
    ''' rather than the previous patient. ToString turns DBNull columns into empty text.
    ''' </summary>
    Private Sub txtregno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                txtpateintname.Text = " "
                txtaddress1.Text = " "

                txtmob1.Text = " "

                cmd = New OleDbCommand("select namepatient,address1,mob1 from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                reader = (cmd.ExecuteReader())

                While reader.Read()

                    txtpateintname.Text = reader(0).ToString()
                    txtaddress1.Text = reader(1).ToString()

                    txtmob1.Text = reader(2).ToString()

                End While

                reader.Close()
                GroupBox3.Show()
                paitentinfo()
                cmbcashcredit.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Picking from the list runs the same lookup without the reset, so a number with no
    ''' registration row keeps the earlier patient's details.
    ''' </summary>
    Private Sub txtregno_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtregno.SelectedIndexChanged
        Try
            cmd = New OleDbCommand("select namepatient,address1,mob1 from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()
                txtpateintname.Text = reader(0)
                txtaddress1.Text = reader(1)

                txtmob1.Text = reader(2)

            End While

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub txtadjustno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtadjustno.KeyDown

    End Sub

    Private Sub txtadjustno_TextChanged(sender As Object, e As EventArgs) Handles txtadjustno.TextChanged

    End Sub

    Private Sub DataGridView1username_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1username.CellContentClick

    End Sub

    ''' <summary>
    ''' In OTHER mode the amount is rebuilt from the split: cash 200 and other 300 give 500. That
    ''' change fires the amount handler, which recomputes the net. CASH mode skips this, so Save's
    ''' cash assignment leaves the amount unchanged.
    ''' </summary>
    Private Sub txtcashpay_TextChanged(sender As Object, e As EventArgs) Handles txtcashpay.TextChanged
        If cmbcashcredit.Text = "OTHER" Then
            txtamount.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)


        End If
    End Sub

    ''' <summary>
    ''' This mirrors the cash-pay handler, so editing either half of the split recomputes the
    ''' amount.
    ''' </summary>
    Private Sub txtotherpay_TextChanged(sender As Object, e As EventArgs) Handles txtotherpay.TextChanged
        If cmbcashcredit.Text = "OTHER" Then
            txtamount.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)


        End If
    End Sub

    ''' <summary>
    ''' Enter copies the amount to the net and, if remarks are empty, uses the service name as the
    ''' remarks. F3 opens quickmasterentry. F5 reloads the list from five tables: the name is column
    ''' 0 in servicename and column 1 in the others, and a name found in two tables appears twice.
    ''' </summary>
    Private Sub cmbservicename_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbservicename.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtnetrecamt.Text = txtamount.Text
            If txtremarks.Text = "" Then
                txtremarks.Text = cmbservicename.Text
            Else

            End If
            txtamount.Select()
        ElseIf e.KeyCode = Keys.F3 Then


            AddOwnedForm(quickmasterentry)
            quickmasterentry.Show()


        ElseIf e.KeyCode = Keys.F5 Then

            cmbservicename.Items.Clear()
            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))

            End While
            reader.Close()
            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(0))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbservicename.Items.Add(reader(1))

            End While
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' The amount is reset to 0, then five tables are searched in a fixed order, each match
    ''' overwriting the last. A doctor fee therefore wins over a test or room price with the same
    ''' name. The price is column 5 for diagnosticname, testname and roomname, and column 1 for
    ''' servicename.
    ''' </summary>
    Private Sub cmbservicename_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbservicename.SelectedIndexChanged
        Try
            txtamount.Text = 0
            cmd = New OleDbCommand("select * from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()

                txtamount.Text = reader(5)

            End While

            reader.Close()

            cmd = New OleDbCommand("select * from servicename where servicename=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()

                txtamount.Text = reader(1)

            End While

            reader.Close()


            cmd = New OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()

                txtamount.Text = reader(5)

            End While

            reader.Close()

            cmd = New OleDbCommand("select * from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()

                txtamount.Text = reader(5)

            End While

            reader.Close()


            cmd = New OleDbCommand("select doctorfee from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = (cmd.ExecuteReader())

            While reader.Read()

                txtamount.Text = reader(0)

            End While

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Delete removes the receipt loaded for update and its service line, by its entry number, as
    ''' moneyreceipt's Delete removes a receipt.
    ''' </summary>
    Private Sub btndelete_Click(sender As Object, e As EventArgs) Handles btndelete.Click
        ' Delete passes the entry number as a number through Val, where insert and update pass
        ' text. Afterwards the buttons return to new-receipt mode, but the fields keep the deleted
        ' receipt's values.
        If MsgBox("DO YOU WANT TO DELETE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from moneyreceiptamt where recno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from receipttype where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                btnupdate.Hide()
                btndelete.Hide()
                btnok.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
