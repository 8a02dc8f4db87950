' Saves one patient registration from the form's fields, then builds the printable slip and
' readies the form for the next patient. Button1_Click checks the date lock and blank inputs and
' fills blanks with defaults. On confirmation it takes the next registration and bill numbers from
' the registration table and inserts the registration and a userwork log row. It then empties
' reporta and refills it with one slip row, with or without the photo bytes, opens regview and
' advances the local counters. All steps share the connection cnt and the cmd and reader fields,
' and each reader is closed before the next command runs on cnt.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save-and-print flow in one pass. Control leaves early on a locked date
    ''' change, a blank name, a blank fee field or a failure inside the first Try; otherwise the
    ''' steps below run in order from top to bottom.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Label141.Text = ".."
        ' The two pickers are compared by their displayed text. Without the lock this is only a
        ' warning and the save goes on.
        If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then
            MsgBox("<--- PLEASE CHECK DATE ---->")
        End If
        ' When locksaledate is 1, a differing registration date stops the save outright, with the
        ' owned alert form instead of a message box.
        If locksaledate = 1 Then

            If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then


                ' AddOwnedForm ties massagealert to this form, so the alert stays above it and is
                ' minimized and closed with it.
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "SORRY NO CHANGE DATE"
                Exit Sub
            End If


        End If

        ' This check only warns and moves focus; it does not stop the save. OrElse skips the
        ' numeric comparison when the text is empty.
        If txtno.Text = "" OrElse txtno.Text = 0 Then
            MsgBox("< -- Please Patinet No Check -->")
            txtno.Select()
        End If
        ' A blank received fee or view fee shows an alert, writes 0 into that box and skips the
        ' whole Else branch, so nothing is saved on this click; the user must click again with the
        ' 0 in place.
        If txtpaidfee.Text = "" Then
            AddOwnedForm(massagealert) : massagealert.Show()
            massagealert.lblalertname.Text = "Please Check [ Receive Fee Amt ]"
            txtpaidfee.Text = 0
        ElseIf txtviewfee.Text = "" Then
            AddOwnedForm(massagealert) : massagealert.Show()
            massagealert.lblalertname.Text = "Please Check [ View Fee ]"
            txtviewfee.Text = 0
        Else

            ' An empty referral is saved as SELF.
            If cmbrefby.Text = "" Then
                cmbrefby.Text = "SELF"
            End If

            If txtname.Text = "" Then
                AddOwnedForm(massagealert) : massagealert.Show()
                massagealert.lblalertname.Text = "PLEASE ENTER NAME"
                Exit Sub
            Else
                ' Blank numeric boxes are set to 0 here so that the Val calls and numeric
                ' comparisons below work on text holding a number.
                If txtcashpay.Text = "" Then
                    txtcashpay.Text = 0
                End If

                If txtotherpay.Text = "" Then
                    txtotherpay.Text = 0
                End If

                ' When nothing is paid by other means, the whole received fee counts as cash and
                ' the bank becomes Cash. The first comparison is numeric and the second textual,
                ' and Or evaluates both.
                If txtotherpay.Text = 0.0 Or txtotherpay.Text = "0.00" Then
                    txtcashpay.Text = txtpaidfee.Text
                    cmbbank.Text = "Cash"
                End If


                If txtweight.Text = "" Then
                    txtweight.Text = 0
                End If

                If txtheight.Text = "" Then
                    txtheight.Text = 0
                End If
                If txtspo2.Text = "" Then
                    txtspo2.Text = 0
                End If
                If txtprbpm.Text = "" Then
                    txtprbpm.Text = 0

                End If
                If txtno.Text = "" Then
                    txtno.Text = 0
                End If
                ' Age parts default to zero and the age unit to Year, so the saved record gets no
                ' blank age fields from these boxes.
                If txtdays.Text = "" Then
                    txtdays.Text = "0"
                End If

                If txtmonth.Text = "" Then
                    txtmonth.Text = "0"
                End If
                If txtyearmode.Text = "" Then
                    txtyearmode.Text = "Year"
                End If
                If txtyear.Text = "" Then
                    txtyear.Text = "0"
                End If

                ' The received fee is rebuilt from its two parts. A fee of 500 with other pay 0
                ' gives cash 500 through the step above and a total of 500. Cash 300 with other
                ' 200 also gives 500, while cash left at 0 with other 200 lowers the total to 200.
                txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)

                ' Only the number lookup and the two inserts depend on this answer. If it is No,
                ' the slip, the photo handling and the number advance below still run. If the Try
                ' fails, the handler ends there.
                If MsgBox("S U C C E S S - [REG PRINT] E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                    Try
                        ' For an OLD patient with auto numbering ticked, the registration number
                        ' already in txtregno is kept; in every other case a new one is taken.
                        If chkautoregno.Checked = True And cmbondnewgroup.Text = "OLD" Then

                        Else
                            ' The next number is the highest saved regid plus one, so 124 gives
                            ' 125. An empty table returns NULL and numbering starts at 1. The
                            ' duplicate box gets the same value.
                            cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
                            reader = cmd.ExecuteReader
                            While reader.Read
                                If IsDBNull(reader.Item(0)) = True Then
                                    txtregno.Text = 1
                                    txtregnodublicate.Text = 1

                                Else
                                    txtregno.Text = reader(0)
                                    txtregnodublicate.Text = reader(0)
                                End If

                            End While
                            reader.Close()
                        End If

                        ' The bill number is always taken fresh in the same way, whichever path
                        ' chose the registration number.
                        cmd = New OleDbCommand("select max(regbillno)+1 from registration", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            If IsDBNull(reader.Item(0)) = True Then
                                txtbillno.Text = 1

                            Else
                                txtbillno.Text = reader(0)
                            End If

                        End While
                        reader.Close()

                        ' BASE always ends as 7 here, so the padded suffix is 000007.
                        Dim BASE As Integer
                        BASE = 0
                        BASE = BASE + 7
                        If txtname.Text <> "" Then
                            ' The barcode is the first two letters of the name, then the
                            ' registration number, then that suffix: RAVI with number 125 gives
                            ' RA125000007. A one-letter name makes Remove throw, and the Catch
                            ' below ends the handler before anything is inserted.
                            txtbarcode.Text = txtname.Text.Remove(2, txtname.Text.Count - 2) + txtregno.Text + BASE.ToString().PadLeft(6, "0"c)
                        End If

                        ' With no column list, OleDb binds the 49 placeholders by position. The
                        ' parameters below must follow the registration table's column order
                        ' exactly, since adding or moving one shifts every later value into the
                        ' next column.
                        cmd = New OleDbCommand("insert into registration values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", cmbondnewgroup.Text)
                        ' Dates are stored as dd-MM-yyyy text built from the picker values, not
                        ' from the pickers' display text.
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Value.ToString("dd-MM-yyyy"))
                        cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", cmbcatogryofpatient.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        cmd.Parameters.AddWithValue("?", cmbselectrelation.Text)
                        cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                        cmd.Parameters.AddWithValue("?", txtaddress2.Text)
                        cmd.Parameters.AddWithValue("?", txtcity.Text)
                        cmd.Parameters.AddWithValue("?", txtstate.Text)
                        cmd.Parameters.AddWithValue("?", txtmob1.Text)
                        cmd.Parameters.AddWithValue("?", txtyearmode.Text)
                        cmd.Parameters.AddWithValue("?", cmboccupation.Text)
                        cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"))
                        cmd.Parameters.AddWithValue("?", txtyear.Text)
                        cmd.Parameters.AddWithValue("?", cmbgender.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtheight.Text))
                        cmd.Parameters.AddWithValue("?", Val(txtweight.Text))
                        cmd.Parameters.AddWithValue("?", txtremarks.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
                        cmd.Parameters.AddWithValue("?", txtrefroomno.Text)
                        cmd.Parameters.AddWithValue("?", cmbdiagnosis.Text)
                        cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                        cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                        cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtno.Text))
                        cmd.Parameters.AddWithValue("?", cmbmarotalstatus.Text)
                        cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                        cmd.Parameters.AddWithValue("?", DateTimePicker4edittime.Text)
                        cmd.Parameters.AddWithValue("?", txtspo2.Text)
                        cmd.Parameters.AddWithValue("?", txtprbpm.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtviewfee.Text))
                        cmd.Parameters.AddWithValue("?", cmbtitle.Text)
                        cmd.Parameters.AddWithValue("?", cmbcountryname.Text)
                        cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtcashpay.Text))
                        cmd.Parameters.AddWithValue("?", Val(txtotherpay.Text))
                        cmd.Parameters.AddWithValue("?", cmbbank.Text)
                        cmd.Parameters.AddWithValue("?", txtchddno.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtbillno.Text))
                        ' This position always receives 0.
                        cmd.Parameters.AddWithValue("?", 0)
                        cmd.Parameters.AddWithValue("?", Val(txtmonth.Text))
                        cmd.Parameters.AddWithValue("?", Val(txtdays.Text))
                        cmd.Parameters.AddWithValue("?", txtrighteye.Text)
                        cmd.Parameters.AddWithValue("?", txtlefteye.Text)
                        cmd.Parameters.AddWithValue("?", Val(txtdiscountamt.Text))
                        cmd.Parameters.AddWithValue("?", Val(txtdisper.Text))
                        cmd.ExecuteNonQuery()


                        ' The log row has two fixed values followed by eight parameters, and the
                        ' registration number fills two of them.
                        cmd = New OleDbCommand("insert into userwork values('REG','NEW+PRINT',?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", txtregno.Text)
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        cmd.Parameters.AddWithValue("?", txtregno.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                        cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                        cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                        cmd.Parameters.AddWithValue("?", homepage.DATETIMEPIKER1today.Text)
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        ' A failure in the lookups or inserts shows the message and ends the
                        ' handler, so no slip is built and the counters do not advance. A failure
                        ' after the registration insert leaves that row saved.
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                End If
                ' The valid-up-to date is the registration date plus the number of days in
                ' Label73, so 15 gives fifteen days later. Val reads empty or non-numeric text as
                ' 0, which gives the same day.
                DateTimePicker1validupto.Text = DATETIMEPIKERreg.Value.AddDays(Val(Label73.Text))

                ' ************ START - insert into patient details *************

                cmd = New OleDbCommand("delete from reporta", cnt)
                ' reporta is emptied so it holds only this patient's slip row when regview prints
                ' it.
                cmd.ExecuteNonQuery()
                ' If this lookup fails, the message is shown but the flow goes on with empty
                ' qualification and type.
                Try

                    ' Reset so that a consultant with no match in doctornameentry prints blanks,
                    ' not the previous patient's values. If several rows match, the last one read
                    ' wins.
                    doctorqlf = ""
                    doctortype = ""

                    cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        doctorqlf = reader(0)
                        doctortype = reader(1)
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' txtregnoextra keeps the saved number, because txtregno moves on to the next
                ' number further down.
                txtregnodublicate.Text = Val(txtregno.Text)
                txtregnoextra.Text = txtregno.Text

                ' Unchecked writes the slip row without a photo; checked stores the image bytes in
                ' the photo column.
                If chkdefultpicture.Checked = False Then

                    ' The list skips r15, and the 53 parameters below bind by position to these
                    ' columns in the order written.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txtrefroomno.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                    cmd.Parameters.AddWithValue("?", txtviewfee.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                    cmd.Parameters.AddWithValue("?", cmboccupation.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf)
                    cmd.Parameters.AddWithValue("?", doctortype)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", cmbselectrelation.Text)
                    cmd.Parameters.AddWithValue("?", cmbcatogryofpatient.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress2.Text)
                    cmd.Parameters.AddWithValue("?", cmbmarotalstatus.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    ' Receipt reference made from year, bill and registration number, so bill 42
                    ' and registration 125 give the year followed by /42/125.
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtbillno.Text & "/" & txtregno.Text)
                    cmd.Parameters.AddWithValue("?", txtspo2.Text)
                    cmd.Parameters.AddWithValue("?", txtprbpm.Text)
                    cmd.Parameters.AddWithValue("?", cmbtitle.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("?", cmbcountryname.Text)
                    cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
                    cmd.Parameters.AddWithValue("?", txtcashpay.Text)
                    cmd.Parameters.AddWithValue("?", txtotherpay.Text)
                    cmd.Parameters.AddWithValue("?", cmbbank.Text)
                    cmd.Parameters.AddWithValue("?", txtchddno.Text)
                    cmd.Parameters.AddWithValue("?", cmbondnewgroup.Text)
                    cmd.Parameters.AddWithValue("?", txtyearmode.Text)
                    cmd.Parameters.AddWithValue("?", txtbillno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1validupto.Text)
                    cmd.Parameters.AddWithValue("?", txtmonth.Text)
                    cmd.Parameters.AddWithValue("?", txtdays.Text)
                    cmd.Parameters.AddWithValue("?", txtrighteye.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteye.Text)
                    cmd.ExecuteNonQuery()
                Else

                    ' When cam is 1, a camera image is in picture1photo and is handed to
                    ' Helper.SaveImageCapture.
                    If cam = 1 Then
                        Dim cpc As Image
                        cpc = picture1photo.Image
                        Helper.SaveImageCapture(cpc)
                    Else

                        ' A chosen file is copied into patientpic under the registration number.
                        ' The old file is deleted first because File.Copy without overwrite throws
                        ' when the target exists; File.Delete does nothing when the file is
                        ' absent.
                        If pathname <> "" Then
                            File.Delete(Application.StartupPath + "\patientpic\" & txtregno.Text & ".jpg")
                            File.Copy(pathname, (Application.StartupPath + "\patientpic\" & txtregno.Text & ".jpg"))

                        End If

                        ' After the copy the picture box goes back to the placeholder image.
                        picture1photo.Load(Application.StartupPath + "\patientpic\" & "noregpic.jpg")

                    End If
                    ' cam is cleared so the next registration does not use the camera path unless
                    ' a new image is taken.
                    cam = 0


                    ' reporta is emptied again right before the photo row is inserted.
                    cmd = New OleDbCommand("delete from reporta", cnt)
                    cmd.ExecuteNonQuery()


                    Dim fs As FileStream
                    Dim r1 As BinaryReader
                    Dim p11() As Byte

                    ' The photo file is read back under the registration number. Windows file
                    ' names ignore case, so ".Jpg" finds the ".jpg" written above. If there is no
                    ' such file, the placeholder picture is read instead.
                    Dim photofile As String = System.AppDomain.CurrentDomain.BaseDirectory + "\patientpic\" & txtregno.Text & ".Jpg"
                    If Not File.Exists(Application.StartupPath + "\patientpic\" & txtregno.Text & ".jpg") Then photofile = Application.StartupPath + "\patientpic\" & "noregpic.jpg"
                    fs = New FileStream(photofile, FileMode.Open)
                    r1 = New BinaryReader(fs)
                    ' ReadBytes returns a new array the length of the file, which replaces the one
                    ' made by ReDim.
                    ReDim p11(fs.Length)
                    p11 = r1.ReadBytes(Convert.ToInt32(fs.Length))

                    ' This column list differs from the one without a photo: it skips r15, r43 to
                    ' r46 and r50 to r52, and adds ro61 for the image. The 47 parameters bind by
                    ' position, so the byte array must stay 45th; its name @ro61 plays no part in
                    ' the binding.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r47,r48,r49,ro61,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txtrefroomno.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                    cmd.Parameters.AddWithValue("?", txtviewfee.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                    cmd.Parameters.AddWithValue("?", cmboccupation.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf)
                    cmd.Parameters.AddWithValue("?", doctortype)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", cmbselectrelation.Text)
                    cmd.Parameters.AddWithValue("?", cmbcatogryofpatient.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress2.Text)
                    cmd.Parameters.AddWithValue("?", cmbmarotalstatus.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    ' Here the reference is only the year and the registration number, without the
                    ' bill number.
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtregno.Text)
                    cmd.Parameters.AddWithValue("?", txtspo2.Text)
                    cmd.Parameters.AddWithValue("?", txtprbpm.Text)
                    cmd.Parameters.AddWithValue("?", cmbtitle.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("?", cmbcountryname.Text)
                    cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
                    cmd.Parameters.AddWithValue("?", cmbondnewgroup.Text)
                    cmd.Parameters.AddWithValue("?", txtyearmode.Text)
                    cmd.Parameters.AddWithValue("?", txtbillno.Text)
                    cmd.Parameters.AddWithValue("@ro61", p11)
                    cmd.Parameters.AddWithValue("?", txtrighteye.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteye.Text)
                    cmd.ExecuteNonQuery()

                    ' The reader and the stream are closed only after the insert has run.
                    r1.Close()
                    fs.Close()
                End If

                ' Label28 receives the selected print format name.
                Label28.Text = cmbformatname.Text

                ' The print view opens once reporta already holds the slip row; its two labels are
                ' set right after it is shown.
                AddOwnedForm(regview)
                regview.Show()

                regview.lblpatientno.Text = txtno.Text
                regview.lblprintsetup.Text = "REGERP"

                ' The next patient number is the highest patientno among rows whose regdate falls
                ' on the homepage's today date, plus one. Access date literals between # signs use
                ' month-day-year order, and an empty result starts the day at 1.
                cmd = New OleDbCommand("select max(patientno)+1 from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        txtno.Text = 1

                    Else
                        txtno.Text = reader(0)
                    End If

                End While
                reader.Close()
                ' The counters move on locally for the next entry, so 125 becomes 126, even when
                ' the save was declined at the Yes/No prompt.
                txtregno.Text = Val(txtregno.Text) + 1
                txtbillno.Text = Val(txtbillno.Text) + 1

                ' These run after txtregno and txtbillno already hold the next numbers; the saved
                ' number is in txtregnoextra.
                smsregistration()
                smsreceiptsetup()


                ' The saved registration number is added to moneyreceipt's list and selected
                ' there.
                moneyreceipt.cmbregno.Items.Add(txtregnoextra.Text)
                moneyreceipt.cmbregno.Text = txtregnoextra.Text

                cmbondnewgroup.Focus()

                ' Only the age year is reset here; the other fields keep their values for the next
                ' entry.
                txtyear.Text = 0

            End If

        End If

    End Sub

End Class
