' Edits an existing indoor patient registration from this form and carries the changes into the
' other tables that hold the patient's details. One click handler does all the work in order. It
' checks required fields, the date lock and whether the patient is already discharged, and exits
' early with an alert on the owned massagealert form. It then fills blank inputs with zero and
' asks the user to confirm. After that it runs a chain of statements on the shared cnt connection
' through the shared cmd and reader fields: it updates the registration, writes an audit row,
' copies the name to related tables, rebuilds the room booking from DataGridView3's current row,
' and optionally loads reporta for printing.
Partial Public Class ipdpatientdirect
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs every check before anything is written, so leaving through any Exit Sub here leaves the
    ''' database unchanged.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Room type and bed name are required because the room booking is rebuilt from them later.
        If cmbroomtype.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Room Type"
            cmbroomtype.Select()
            Exit Sub
        End If

        If Cmbroomname.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Room/Bed Name"
            Cmbroomname.Select()
            Exit Sub
        End If

        ' These two UI changes happen before the date checks, so they stay in effect even when a
        ' later check stops the save.
        regview.btnopdupdate.Show()
        Button1.Enabled = False
        ' A date that differs from homepage's today only warns. When locksaledate is 1, the same
        ' difference blocks the save below.
        If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then
            MsgBox("<--- PLEASE CHECK DATE ---->")
        End If
        If locksaledate = 1 Then
            If DATETIMEPIKERreg.Text <> homepage.DATETIMEPIKER1today.Text Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "SORRY NO CHANGE DATE"
                Exit Sub
            End If
        End If


        ' The blank field is set to 0 before returning, so the next click passes this check and
        ' the user only needs to review the amount.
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

        Dim query As String
        Try
            ' Any row in dischargebill for this registration number means the patient is
            ' discharged, and the edit is refused. Val turns the text into a number, e.g. "230"
            ' gives 230.
            query = "select regnoipd from dischargebill where regnoipd=?"
            cmd = New OleDb.OleDbCommand(query, cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = txtregno.Text Then
                    AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Sorry No Update Becouse Patient Shift In ' DISCHARGE '"
                    Exit Sub
                End If
            End While
            reader.Close()
        Catch ex As Exception
            ' A failed lookup only shows its message, and the save carries on.
            MsgBox(ex.Message)
        End Try

        If txtcashpay.Text = "" Then
            txtcashpay.Text = 0
        End If

        If txtotherpay.Text = "" Then
            txtotherpay.Text = 0
        End If

        ' With no other payment, the whole received fee counts as cash and the bank is set to
        ' "Cash". The text "0.00" is also caught here.
        If txtotherpay.Text = 0 Or txtotherpay.Text = "0.00" Then
            txtcashpay.Text = txtpaidfee.Text
            cmbbank.Text = "Cash"
        End If

        ' Vitals, counts and age parts default to zero so the values written below are numeric.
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
        If txtdays.Text = "" Then
            txtdays.Text = "0"
        End If
        If txtmonth.Text = "" Then
            txtmonth.Text = "0"
        End If
        If txtyear.Text = "" Then
            txtyear.Text = "0"
        End If
        ' The paid fee is recomputed as cash plus other, e.g. 500 and 200 give 700. When other is
        ' zero, cash was just copied from the paid fee, so the value is unchanged.
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)

        ' Nothing is written unless the user confirms.
        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim command As String
            Try
                ' OleDb parameters are positional, so the value array below must follow the order
                ' of the question marks exactly. The last two values fill regid and regbillno in
                ' the WHERE clause. The word group is quoted because it is a reserved word.
                command = "update registration set `group`=?,regdate=?,regid=?,refby=?,typeofpatient=?,namepatient=?,selectgroup=?,nameofgroup=?,address1=?,address2=?,city=?,state=?,mob1=?,mob2=?,occupation=?,dateofbirth=?,age=?,sex=?,height=?,weight=?,remarks=?,paidfee=?,refroomno=?,diagnosis=?,consltant=?,patienttype=?,barcodeno=?,patientno=?,maritalstatus=?,entrytime=?,spo2=?,prbpm=?,viewfee=?,titlename=?,countryname=?,manualregno=?,cashreceive=?,otherreceive=?,othertype=?,chddno=?,regbillno=?,agemonth=?,ageday=?,righteye=?,lefteye=?,disamt=?,disper=? where regid=? and regbillno=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                ' Dates are stored as dd-MM-yyyy text, and an unchecked birth date is stored as
                ' DBNull.
                For Each value As Object In New Object() {cmbnewoldgroup.Text, DATETIMEPIKERreg.Value.ToString("dd-MM-yyyy"), Val(txtregno.Text), cmbrefby.Text, cmbcatogryofpatient.Text, txtname.Text, cmbselectrelation.Text, txtnameofrelation.Text, txtaddress1.Text, txtaddress2.Text, txtcity.Text, txtstate.Text, txtmob1.Text, txtmob2.Text, cmboccupation.Text, If(datetimetxtdateofbirth.Checked, datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"), DBNull.Value), txtyear.Text, cmbgender.Text, Val(txtheight.Text), Val(txtweight.Text), txtremarks.Text, Val(txtpaidfee.Text), Cmbroomname.Text, cmbdiagnosis.Text, cmbconsltantby.Text, cmbpatienttype.Text, txtbarcode.Text, Val(txtno.Text), cmbmarotalstatus.Text, lblregtime.Text, txtspo2.Text, txtprbpm.Text, Val(txtviewfee.Text), cmbtitle.Text, cmbcountryname.Text, txtmanualregno.Text, Val(txtcashpay.Text), Val(txtotherpay.Text), cmbbank.Text, txtchddno.Text, Val(txtbillno.Text), Val(txtmonth.Text), Val(txtdays.Text), txtrighteye.Text, txtlefteye.Text, Val(txtdiscountamt.Text), Val(txtdisper.Text), Val(txtregno.Text), Val(txtbillno.Text)}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()

                ' Adds an audit row with fixed 'REG' and 'UPDATE' tags plus the user, time and
                ' date from homepage. Without a column list, the values must match the table's
                ' column order.
                command = "insert into userwork values('REG','UPDATE',?,?,?,?,?,?,?,? )"
                cmd = New OleDb.OleDbCommand(command, cnt)
                For Each value As Object In New Object() {txtregno.Text, DATETIMEPIKERreg.Text, txtregno.Text, txtname.Text, txtpaidfee.Text, homepage.Label2user.Text, homepage.lbltime.Text, homepage.DATETIMEPIKER1today.Text}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()

                ' This runs before the booking rebuild, which matches roombooking on patientname =
                ' txtname. Updating the name here first lets those matches find the rows even when
                ' the name was edited.
                command = "update roombooking set patientname=?,mob=? where regnumber=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                For Each value As Object In New Object() {txtname.Text, txtmob1.Text, Val(txtregno.Text)}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()

                ' This statement and the ones that follow copy the new name into each table that
                ' stores it. Each table is keyed on the registration number under its own column
                ' name.
                command = "update opd set nameofpaintent=? where idnumber=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update opddetail set patientname=? where reegno=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update sampleentry set paitentname=? where patientregno=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update sampledetails set patientname=? where regno=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update ipdservice set patientname=? where regnoipd=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update dischargebill set patientname=? where regnoipd=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                command = "update dischargemedicine set patientname=? where regno=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                ' Frees the bed of the booking removed below, as the discharge bill frees it.
                cmd = New OleDb.OleDbCommand("update roomname set booked=0 where roomname in (select nameofroom from roombooking where regbillno=? and regnumber=? and patientname=?)", cnt)
                ' Cells 2 and 1 of DataGridView3's current row supply the bill number and
                ' registration number, so a row must be current. This update must run before the
                ' delete below, because its subquery reads the booking rows that the delete
                ' removes.
                cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.ExecuteNonQuery()

                ' Removes the old booking so it can be re-added with the bed and details now on
                ' the form.
                command = "delete from roombooking where regbillno=" & Val(DataGridView3.CurrentRow.Cells(2).Value) & " and regnumber=" & Val(DataGridView3.CurrentRow.Cells(1).Value) & " and patientname=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.ExecuteNonQuery()

                ' Positional insert. The fixed '0' and empty-string columns are not in the value
                ' array, and the last column takes the bill number from the grid row. Dates here
                ' use dd-MMM-yyyy, unlike the registration table.
                command = "insert into roombooking values(?,?,?,?,?,?,'" & 0 & "',?,?, ?, ?, ?, ?,?,?,'',?,?,?,?,?,?,?," & Val(DataGridView3.CurrentRow.Cells(2).Value) & ")"
                cmd = New OleDb.OleDbCommand(command, cnt)
                For Each value As Object In New Object() {Val(cmbipdentrynumber.Text), DATETIMEPIKERreg.Value.ToString("dd-MMM-yyyy"), Val(txtregno.Text), cmbroomtype.Text, Cmbroomname.Text, Val(txtroomcharge.Text), txtname.Text, txtaddress1.Text, txtcity.Text, txtstate.Text, txtmob1.Text, txtnameofrelation.Text, If(datetimetxtdateofbirth.Checked, datetimetxtdateofbirth.Value.ToString("dd-MMM-yyyy"), DBNull.Value), Val(txtheight.Text), txtyear.Text, cmbgender.Text, Val(txtweight.Text), Cmbroomname.Text, homepage.Label2user.Text, lblregtime.Text, txtmanualregno.Text}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()

                ' The bed is marked booked, as the room booking screen marks it.
                command = "update roomname set booked=" & 1 & " where roomname=?"
                ' If the bed did not change, this marks again the bed that the earlier roomname
                ' update freed.
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
                cmd.ExecuteNonQuery()

                ' Applies the mobile number to every booking of the registration, including the
                ' row just inserted.
                command = "update roombooking set mob=? where regnumber=?"
                cmd = New OleDb.OleDbCommand(command, cnt)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.ExecuteNonQuery()

                ' reporta is emptied on every save, whether or not the user prints.
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                Try
                    ' The fields are cleared and then filled from doctornameentry. If there are
                    ' several rows, the last one read wins, and with no row they stay empty.
                    doctorqlf = ""
                    Doctortype = ""
                    cmd = New OleDb.OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        doctorqlf = reader.Item(0)
                        Doctortype = reader.Item(1)
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


                ' Shows the registration and bill numbers that were just saved.
                lblregnonew.Text = txtregno.Text
                txtrebbillno.Text = txtbillno.Text
                If MsgBox("ENTRY SUCCESS-> DO YOU WANT TO PRINT ..... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                    cmd.ExecuteNonQuery()

                    ' r15 is not in the column list. r12 is fixed to 'INDOOR' and r21 to '0', so
                    ' the value array skips both.
                    command = "insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29) values(?,?,?,?,?,?,?,?,?,?,?,'INDOOR',?,?,?,?,?,?,?,'" & 0 & "',?,?,?,?,?,?,?,?)"
                    cmd = New OleDb.OleDbCommand(command, cnt)
                    ' The last value is the registration year, bill number and registration number
                    ' joined by slashes, e.g. bill 15 and registration 230 give yyyy/15/230.
                    For Each value As Object In New Object() {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, homepage.Label2user.Text, txtregno.Text, txtname.Text, txtnameofrelation.Text, cmbpatienttype.Text, txtaddress1.Text, cmbipdentrynumber.Text, lblageyear.Text, cmbgender.Text, txtmob1.Text, cmbconsltantby.Text, DATETIMEPIKERreg.Text, Cmbroomname.Text, txtroomcharge.Text, lblregtime.Text, txtmanualregno.Text, txtnameofrelation.Text, txtnameofrelation.Text, DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtbillno.Text & "/" & txtregno.Text}
                        cmd.Parameters.AddWithValue("?", value)
                    Next
                    cmd.ExecuteNonQuery()

                    ' regview receives the bill and registration numbers before it is shown as an
                    ' owned form.
                    regview.lblopdbillno.Text = txtbillno.Text
                    regview.lblregnoopd.Text = txtregno.Text
                    registration.Label28.Text = "roombooking"
                    AddOwnedForm(regview)
                    regview.Show()
                Else
                    ' Declining to print only ends the handler, because every update has already
                    ' run.
                    Exit Sub
                End If

            Catch ex As Exception
                ' An error stops the chain at that statement and shows its message. The statements
                ' before it have already been applied.
                MsgBox(ex.Message)
            End Try

        End If

    End Sub


End Class
