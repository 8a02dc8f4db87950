' Saves edits to an existing patient registration, logs the change, copies the new name and mobile
' number into related records, and rebuilds a one-row print table before showing the registration
' view. Button3_Click does all of this in order: date and fee checks, a block on discharged
' patients, defaults for blank fields, a confirmation, the updates, then the print row. Every
' statement runs on the shared connection cnt through the shared cmd and reader, so cnt must
' already be open. The key handlers below move focus through the fields on Enter and fill the
' referrer or consultant from the lookup grid.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each validation step either warns or exits early, so nothing reaches the database until
    ''' every check has passed and the user confirms.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        regview.btnopdupdate.Show()
        Button1.Enabled = False


        ' The registration date is compared as display text with the home page's today picker.
        ' Without the lock this is only a warning and the update goes on.
        If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then
            MsgBox("<--- PLEASE CHECK DATE ---->")
        End If

        ' When locksaledate is 1, a registration date other than today blocks the update.
        If locksaledate = 1 Then
            If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "SORRY NO CHANGE DATE"
                Exit Sub
            End If
        End If

        ' A blank fee is set to 0 before exiting, so a second click goes on with a zero fee
        ' instead of stopping again.
        If txtpaidfee.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check [ Receive Fee Amt ]"
            txtpaidfee.Text = 0
            Exit Sub
        End If

        If txtviewfee.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check [ View Fee ]"
            txtviewfee.Text = 0
            Exit Sub
        End If

        Try
            ' Any row in dischargebill with this registration number stops the update. Only the
            ' first matching row is checked before the reader is closed and the method exits.
            cmd = New OleDbCommand("select regnoipd from dischargebill where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", cmbbarcodeserach.Text)

            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader(0) = cmbbarcodeserach.Text Then
                    AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Sorry No Update Becouse Patient Shift In ' DISCHARGE '"
                    reader.Close()
                    Exit Sub
                End If


            Loop
            reader.Close()
        Catch ex As Exception
            ' A failed lookup also aborts, so the update never runs without this check having
            ' completed.
            MsgBox(ex.Message)
            Exit Sub
        End Try


        ' Blank payment boxes become 0 so that Val and the zero test below get a number.
        If txtcashpay.Text = "" Then txtcashpay.Text = 0

        If txtotherpay.Text = "" Then txtotherpay.Text = 0

        ' An other-payment of "0" or "0.00" counts as all cash: the whole paid fee moves into cash
        ' and the bank becomes "Cash".
        If txtotherpay.Text = 0 Or txtotherpay.Text = "0.00" Then
            txtcashpay.Text = txtpaidfee.Text
            cmbbank.Text = "Cash"
        End If

        ' Blank vitals and age parts get numeric defaults, and the age unit defaults to "Year", so
        ' the text-bound columns below never get empty strings.
        If txtweight.Text = "" Then txtweight.Text = 0
        If txtheight.Text = "" Then txtheight.Text = 0

        If txtspo2.Text = "" Then txtspo2.Text = 0
        If txtprbpm.Text = "" Then txtprbpm.Text = 0
        If txtno.Text = "" Then txtno.Text = 0
        If txtdays.Text = "" Then txtdays.Text = "0"
        If txtmonth.Text = "" Then txtmonth.Text = "0"
        If txtyearmode.Text = "" Then txtyearmode.Text = "Year"
        If txtyear.Text = "" Then txtyear.Text = "0"

        ' The paid fee is rebuilt as cash plus other. For example, cash 300 and other 200 give
        ' 500; with other 0, cash was just copied from the fee, so 500 stays 500.
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        ' Only Yes writes anything. The defaults filled in above stay on the form even if the user
        ' answers No.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then


            Try
                ' OleDb binds ? placeholders by position and ignores the parameter names, so the
                ' AddWithValue calls must follow the column order exactly. The row is matched on
                ' both regid and regbillno. If no row matches, nothing changes and no error is
                ' raised, because the affected count is not checked.
                cmd = New OleDbCommand("update registration set `group`=?,regdate=?,regid=?,refby=?,typeofpatient=?,namepatient=?,selectgroup=?,nameofgroup=?,address1=?,address2=?,city=?,state=?,mob1=?,mob2=?,occupation=?,dateofbirth=?,age=?,sex=?,height=?,weight=?,remarks=?,paidfee=?,refroomno=?,diagnosis=?,consltant=?,patienttype=?,barcodeno=?,patientno=?,maritalstatus=?,entrytime=?,spo2=?,prbpm=?,viewfee=?,titlename=?,countryname=?,manualregno=?,cashreceive=?,otherreceive=?,othertype=?,chddno=?,regbillno=?,agemonth=?,ageday=?,righteye=?,lefteye=?,disamt=?,disper=? where regid=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@group", cmbondnewgroup.Text)
                ' Both dates are stored as dd-MM-yyyy strings, not as date values.
                cmd.Parameters.AddWithValue("@regdate", DATETIMEPIKERreg.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@regid", txtregno.Text)
                cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
                cmd.Parameters.AddWithValue("@typeofpatient", cmbcatogryofpatient.Text)
                cmd.Parameters.AddWithValue("@namepatient", txtname.Text)
                cmd.Parameters.AddWithValue("@selectgroup", cmbselectrelation.Text)
                cmd.Parameters.AddWithValue("@nameofgroup", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
                cmd.Parameters.AddWithValue("@city", txtcity.Text)
                cmd.Parameters.AddWithValue("@state", txtstate.Text)
                cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
                cmd.Parameters.AddWithValue("@mob2", txtyearmode.Text)
                cmd.Parameters.AddWithValue("@occupation", cmboccupation.Text)
                cmd.Parameters.AddWithValue("@dateofbirth", datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@age", txtyear.Text)
                cmd.Parameters.AddWithValue("@sex", cmbgender.Text)
                cmd.Parameters.AddWithValue("@height", txtheight.Text)
                cmd.Parameters.AddWithValue("@weight", txtweight.Text)
                cmd.Parameters.AddWithValue("@remarks", txtremarks.Text)
                cmd.Parameters.AddWithValue("@paidfee", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("@refroomno", txtrefroomno.Text)
                cmd.Parameters.AddWithValue("@diagnosis", cmbdiagnosis.Text)
                cmd.Parameters.AddWithValue("@consltant", cmbconsltantby.Text)
                cmd.Parameters.AddWithValue("@patienttype", cmbpatienttype.Text)
                cmd.Parameters.AddWithValue("@barcodeno", txtbarcode.Text)
                cmd.Parameters.AddWithValue("@patientno", txtno.Text)
                cmd.Parameters.AddWithValue("@maritalstatus", cmbmarotalstatus.Text)
                cmd.Parameters.AddWithValue("@entrytime", DateTimePicker4edittime.Text)
                cmd.Parameters.AddWithValue("@spo2", txtspo2.Text)
                cmd.Parameters.AddWithValue("@prbpm", txtprbpm.Text)
                cmd.Parameters.AddWithValue("@viewfee", txtviewfee.Text)
                cmd.Parameters.AddWithValue("@titlename", cmbtitle.Text)
                cmd.Parameters.AddWithValue("@countryname", cmbcountryname.Text)
                cmd.Parameters.AddWithValue("@manualregno", txtmanualregno.Text)
                cmd.Parameters.AddWithValue("@cashreceive", txtcashpay.Text)
                cmd.Parameters.AddWithValue("@otherreceive", txtotherpay.Text)
                cmd.Parameters.AddWithValue("@othertype", cmbbank.Text)
                cmd.Parameters.AddWithValue("@chddno", txtchddno.Text)
                cmd.Parameters.AddWithValue("@regbillno", txtbillno.Text)
                cmd.Parameters.AddWithValue("@agemonth", txtmonth.Text)
                cmd.Parameters.AddWithValue("@ageday", txtdays.Text)
                cmd.Parameters.AddWithValue("@righteye", txtrighteye.Text)
                cmd.Parameters.AddWithValue("@lefteye", txtlefteye.Text)
                cmd.Parameters.AddWithValue("@disamt", txtdiscountamt.Text)
                cmd.Parameters.AddWithValue("@disper", txtdisper.Text)
                cmd.Parameters.AddWithValue("@whereregid", txtregno.Text)
                cmd.Parameters.AddWithValue("@whereregbillno", txtbillno.Text)
                cmd.ExecuteNonQuery()
                ' The columns are not named, so the two literals and eight values rely on the
                ' column order of userwork. Its date values are the pickers' display text, not the
                ' dd-MM-yyyy form used above.
                cmd = New OleDbCommand("insert into userwork values('REG','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.Parameters.AddWithValue("@regdate", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("@regno2", txtregno.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@paidfee", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@today", homepage.DATETIMEPIKER1today.Text)
                cmd.ExecuteNonQuery()


                ' From here on, the new name and mobile number are copied into each table that
                ' keys on this registration number. Tables with no matching rows are left
                ' unchanged.
                cmd = New OleDbCommand("update roombooking set patientname=?,mob=? where regnumber=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@mob", txtmob1.Text)
                cmd.Parameters.AddWithValue("@regnumber", txtregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update opd set nameofpaintent=? where idnumber=?", cnt)
                cmd.Parameters.AddWithValue("@nameofpaintent", txtname.Text)
                cmd.Parameters.AddWithValue("@idnumber", txtregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update opddetail set patientname=? where reegno=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@reegno", txtregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update sampleentry set paitentname=? where patientregno=?", cnt)
                cmd.Parameters.AddWithValue("@paitentname", txtname.Text)
                cmd.Parameters.AddWithValue("@patientregno", txtregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update sampledetails set patientname=? where regno=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.ExecuteNonQuery()

                'ipd update patient information
                cmd = New OleDbCommand("update ipdservice set patientname=? where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@regnoipd", txtregno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update dischargebill set patientname=? where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@regnoipd", txtregno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update dischargemedicine set patientname=? where regno=?", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update roombooking set mob=? where regnumber=?", cnt)
                cmd.Parameters.AddWithValue("@mob", txtmob1.Text)
                cmd.Parameters.AddWithValue("@regnumber", txtregno.Text)
                cmd.ExecuteNonQuery()


                ' The valid-upto date is the registration date plus the number of days in Label73.
                ' For example, day 10 plus "15" gives day 25; a non-numeric label gives Val 0, so
                ' the same day.
                DateTimePicker1validupto.Text = DATETIMEPIKERreg.Value.AddDays(Val(Label73.Text))


                ' reporta is emptied so that the print view only sees the row built below.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                Try
                    ' The qualification and type are reset first. No matching doctor leaves them
                    ' empty, and with several matches the last row read wins.
                    doctorqlf = ""
                    doctortype = ""

                    cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
                    cmd.Parameters.AddWithValue("@doctorname", cmbconsltantby.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        doctorqlf = reader(0)
                        doctortype = reader(1)
                    Loop
                    reader.Close()
                Catch ex As Exception
                    ' A failed doctor lookup only shows a message; the print row is still built,
                    ' with empty doctor fields.
                    MsgBox(ex.Message)
                End Try

                ' Val strips leading zeros, so "00105" becomes "105" in the duplicate box, while
                ' the extra box keeps the exact text.
                txtregnodublicate.Text = Val(txtregno.Text)
                txtregnoextra.Text = txtregno.Text

                ' Unchecked builds the print row without a photo and fills the fee split and
                ' valid-upto columns. Checked takes the photo branch below.
                If chkdefultpicture.Checked = False Then

                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@r1", txtname.Text)
                    cmd.Parameters.AddWithValue("@r2", txtyear.Text)
                    cmd.Parameters.AddWithValue("@r3", cmbgender.Text)
                    cmd.Parameters.AddWithValue("@r4", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("@r5", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("@r6", txtregno.Text)
                    cmd.Parameters.AddWithValue("@r7", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("@r8", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("@r9", txtrefroomno.Text)
                    cmd.Parameters.AddWithValue("@r10", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("@r11", txtremarks.Text)
                    cmd.Parameters.AddWithValue("@r12", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("@r13", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("@r14", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("@r16", cmbconsltantby.Text)
                    cmd.Parameters.AddWithValue("@r17", txtviewfee.Text)
                    cmd.Parameters.AddWithValue("@r18", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("@r19", txtmob1.Text)
                    cmd.Parameters.AddWithValue("@r20", cmbpatienttype.Text)
                    cmd.Parameters.AddWithValue("@r21", cmboccupation.Text)
                    cmd.Parameters.AddWithValue("@r22", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("@r23", txtno.Text)
                    cmd.Parameters.AddWithValue("@r24", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("@r25", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("@r26", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("@r27", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("@r28", doctorqlf)
                    cmd.Parameters.AddWithValue("@r29", doctortype)
                    cmd.Parameters.AddWithValue("@r30", txtweight.Text)
                    cmd.Parameters.AddWithValue("@r31", cmbselectrelation.Text)
                    cmd.Parameters.AddWithValue("@r32", cmbcatogryofpatient.Text)
                    cmd.Parameters.AddWithValue("@r33", txtaddress2.Text)
                    cmd.Parameters.AddWithValue("@r34", cmbmarotalstatus.Text)
                    cmd.Parameters.AddWithValue("@r35", homepage.Label2user.Text)
                    ' r36 joins the year, bill number and registration number, e.g. year Y, bill 7
                    ' and reg 105 give "Y/7/105".
                    cmd.Parameters.AddWithValue("@r36", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtbillno.Text & "/" & txtregno.Text)
                    cmd.Parameters.AddWithValue("@r37", txtspo2.Text)
                    cmd.Parameters.AddWithValue("@r38", txtprbpm.Text)
                    cmd.Parameters.AddWithValue("@r39", cmbtitle.Text)
                    cmd.Parameters.AddWithValue("@r40", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("@r41", cmbcountryname.Text)
                    cmd.Parameters.AddWithValue("@r42", txtmanualregno.Text)
                    cmd.Parameters.AddWithValue("@r43", txtcashpay.Text)
                    cmd.Parameters.AddWithValue("@r44", txtotherpay.Text)
                    cmd.Parameters.AddWithValue("@r45", cmbbank.Text)
                    cmd.Parameters.AddWithValue("@r46", txtchddno.Text)
                    cmd.Parameters.AddWithValue("@r47", cmbondnewgroup.Text)
                    cmd.Parameters.AddWithValue("@r48", txtyearmode.Text)
                    cmd.Parameters.AddWithValue("@r49", txtbillno.Text)
                    cmd.Parameters.AddWithValue("@r50", DateTimePicker1validupto.Text)
                    cmd.Parameters.AddWithValue("@r51", txtmonth.Text)
                    cmd.Parameters.AddWithValue("@r52", txtdays.Text)
                    cmd.Parameters.AddWithValue("@r53", txtrighteye.Text)
                    cmd.Parameters.AddWithValue("@r54", txtlefteye.Text)
                    cmd.ExecuteNonQuery()

                Else


                    ' cam = 1 hands the picture box image to Helper.SaveImageCapture. Otherwise a
                    ' chosen file path is copied into patientpic under the registration number.
                    If cam = 1 Then
                        Call Helper.SaveImageCapture(picture1photo.Image)
                    Else

                        If pathname <> "" Then
                            ' File.Copy without overwrite fails if the target exists, so any old
                            ' photo is deleted first. File.Delete does not fail when no file is
                            ' there.
                            File.Delete(Application.StartupPath & "\patientpic\" & txtregno.Text & ".jpg")
                            File.Copy(pathname, Application.StartupPath & "\patientpic\" & txtregno.Text & ".jpg")

                        End If
                        picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
                    End If

                    ' cam is cleared so the next save does not reuse this capture unless the
                    ' camera sets it again.
                    cam = 0

                    Dim fs As FileStream
                    Dim br As BinaryReader
                    Dim ax() As Byte

                    cmd = New OleDbCommand("delete from reporta", cnt)
                    cmd.ExecuteNonQuery()
                    ' The photo file is read from patientpic, named after the registration number.
                    ' If there is no such file, the placeholder picture is read instead.
                    Dim photofile As String = System.AppDomain.CurrentDomain.BaseDirectory() & "\patientpic\" & txtregno.Text & ".Jpg"
                    If Not File.Exists(Application.StartupPath & "\patientpic\" & txtregno.Text & ".jpg") Then photofile = Application.StartupPath & "\patientpic\noregpic.jpg"
                    ' The photo is read whole into a byte array and bound as a binary parameter,
                    ' so the print row carries the image itself rather than a path.
                    fs = New FileStream(photofile, FileMode.Open)
                    br = New BinaryReader(fs)
                    Try
                    ReDim ax(fs.Length)

                    ax = br.ReadBytes(Convert.ToInt32(fs.Length))

                    ' This insert has a different column list from the one above: the photo bytes
                    ' go into ro61, and the fee split and valid-upto columns are left out.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r47,r48,r49,ro61,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@r1", txtname.Text)
                    cmd.Parameters.AddWithValue("@r2", txtyear.Text)
                    cmd.Parameters.AddWithValue("@r3", cmbgender.Text)
                    cmd.Parameters.AddWithValue("@r4", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("@r5", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("@r6", txtregno.Text)
                    cmd.Parameters.AddWithValue("@r7", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("@r8", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("@r9", txtrefroomno.Text)
                    cmd.Parameters.AddWithValue("@r10", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("@r11", txtremarks.Text)
                    cmd.Parameters.AddWithValue("@r12", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("@r13", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("@r14", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("@r16", cmbconsltantby.Text)
                    cmd.Parameters.AddWithValue("@r17", txtviewfee.Text)
                    cmd.Parameters.AddWithValue("@r18", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("@r19", txtmob1.Text)
                    cmd.Parameters.AddWithValue("@r20", cmbpatienttype.Text)
                    cmd.Parameters.AddWithValue("@r21", cmboccupation.Text)
                    cmd.Parameters.AddWithValue("@r22", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("@r23", txtno.Text)
                    cmd.Parameters.AddWithValue("@r24", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("@r25", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("@r26", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("@r27", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("@r28", doctorqlf)
                    cmd.Parameters.AddWithValue("@r29", doctortype)
                    cmd.Parameters.AddWithValue("@r30", txtweight.Text)
                    cmd.Parameters.AddWithValue("@r31", cmbselectrelation.Text)
                    cmd.Parameters.AddWithValue("@r32", cmbcatogryofpatient.Text)
                    cmd.Parameters.AddWithValue("@r33", txtaddress2.Text)
                    cmd.Parameters.AddWithValue("@r34", cmbmarotalstatus.Text)
                    cmd.Parameters.AddWithValue("@r35", homepage.Label2user.Text)
                    ' Here r36 omits the bill number, e.g. year Y and reg 105 give "Y/105".
                    cmd.Parameters.AddWithValue("@r36", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtregno.Text)
                    cmd.Parameters.AddWithValue("@r37", txtspo2.Text)
                    cmd.Parameters.AddWithValue("@r38", txtprbpm.Text)
                    cmd.Parameters.AddWithValue("@r39", cmbtitle.Text)
                    cmd.Parameters.AddWithValue("@r40", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("@r41", cmbcountryname.Text)
                    cmd.Parameters.AddWithValue("@r42", txtmanualregno.Text)
                    cmd.Parameters.AddWithValue("@r47", cmbondnewgroup.Text)
                    cmd.Parameters.AddWithValue("@r48", txtyearmode.Text)
                    cmd.Parameters.AddWithValue("@r49", txtbillno.Text)
                    cmd.Parameters.AddWithValue("@ro61", ax)
                    cmd.Parameters.AddWithValue("@r51", txtmonth.Text)
                    cmd.Parameters.AddWithValue("@r52", txtdays.Text)
                    cmd.Parameters.AddWithValue("@r53", txtrighteye.Text)
                    cmd.Parameters.AddWithValue("@r54", txtlefteye.Text)
                    cmd.ExecuteNonQuery()

                    Finally
                    ' The reader and stream are closed even if the insert fails, so the photo file
                    ' is not left locked. The exception then reaches the outer Catch.
                    br.Close()
                    fs.Close()
                    End Try


                End If
                ' Label28 takes the chosen format name before the registration view is shown with
                ' print setup "REGERP".
                Label28.Text = cmbformatname.Text
                AddOwnedForm(regview)
                regview.Show()
                regview.lblprintsetup.Text = "REGERP"
                ' VB converts the text to a number for the + 1, so "105" becomes "106".
                ' Non-numeric text throws, and the outer Catch reports it after all writes have
                ' already run.
                txtregno.Text = txtregno.Text + 1

            Catch ex As Exception
                ' No transaction wraps these statements, so any that ran before a failure stay
                ' applied.
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Sets the same print setup marker as a completed update, without saving anything.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        regview.lblprintsetup.Text = "REGERP"
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter on the lookup grid copies the current row's first cell into the referrer or the
    ''' consultant, chosen by the radio buttons, then moves focus on. An empty grid sends focus back
    ''' to the consultant box.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("<-- Please Valid Dr.Consultant / Dr. Ref Name -->")
                cmbconsltantby.Select()
                Exit Sub
            Else
                ' The referrer radio wins when both are checked. With neither checked, nothing is
                ' copied.
                If RadioButton1ref.Checked = True Then
                    cmbrefby.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
                    cmbcatogryofpatient.Select()
                Else
                    If RadioButton2con.Checked = True Then
                        cmbconsltantby.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
                        cmbpatienttype.Select()
                    Else
                    End If
                End If
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Enter on the registration date opens the lookup grid in referrer mode and puts focus on the
    ''' referrer box, which starts the Enter-driven entry sequence.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1registrationrpt.Show()
            RadioButton1ref.Checked = True
            cmbrefby.Select()
        Else
        End If
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged
    End Sub

    Private Sub cmbcatogryofpatient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcatogryofpatient.KeyDown
        ' Enter moves from the patient category to the title, continuing the keyboard sequence
        ' after the referrer is picked.
        If e.KeyCode = Keys.Enter Then
            cmbtitle.Select()
        Else
        End If
    End Sub

    Private Sub cmbcatogryofpatient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcatogryofpatient.SelectedIndexChanged

    End Sub
End Class
