Imports System.Data.OleDb

Partial Public Class registration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save and Save &amp; Print: a new patient, saved as registrationnewerp's Button1 saves one
    ''' (the same 49 values); Save &amp; Print then prints the slip.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button13.Click
        If txtname.Text = "" Then
            AddOwnedForm(massagealert) : massagealert.Show()
            massagealert.lblalertname.Text = "PLEASE ENTER NAME"
            Exit Sub
        End If
        If cmbrefby.Text = "" Then cmbrefby.Text = "SELF"
        If txtcashpay.Text = "" Then txtcashpay.Text = 0
        If txtotherpay.Text = "" Then txtotherpay.Text = 0
        If txtviewfee.Text = "" Then txtviewfee.Text = 0
        If txtweight.Text = "" Then txtweight.Text = 0
        If txtheight.Text = "" Then txtheight.Text = 0
        If txtspo2.Text = "" Then txtspo2.Text = 0
        If txtprbpm.Text = "" Then txtprbpm.Text = 0
        If txtno.Text = "" Then txtno.Text = 0
        If txtmob2.Text = "" Then txtmob2.Text = "Year"
        If txtyear.Text = "" Then txtyear.Text = "0"
        If Val(txtotherpay.Text) = 0 Then cmbbank.Text = "Cash"
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        If MsgBox("S U C C E S S - [REG PRINT] E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
            Try
                If chkautoregno.Checked = True And cmbnewoldgroup.Text = "OLD" Then
                Else
                    cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then txtregno.Text = 1 Else txtregno.Text = reader(0)
                    End While
                    reader.Close()
                End If
                cmd = New OleDbCommand("select max(regbillno)+1 from registration", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then txtbillno.Text = 1 Else txtbillno.Text = reader(0)
                End While
                reader.Close()
                If txtname.Text.Length > 1 Then txtbarcode.Text = txtname.Text.Remove(2) + txtregno.Text + "000007"

                cmd = New OleDbCommand("insert into registration values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                For Each v In New Object() {cmbnewoldgroup.Text, DATETIMEPIKERreg.Value.ToString("dd-MM-yyyy"), Val(txtregno.Text), cmbrefby.Text, cmbcatogryofpatient.Text, txtname.Text, cmbselectrelation.Text, txtnameofrelation.Text, txtaddress1.Text, txtaddress2.Text, txtcity.Text, txtstate.Text, txtmob1.Text, txtmob2.Text, cmboccupation.Text, datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"), txtyear.Text, cmbgender.Text, Val(txtheight.Text), Val(txtweight.Text), txtremarks.Text, Val(txtpaidfee.Text), txtrefroomno.Text, cmbdiagnosis.Text, cmbconsltantby.Text, cmbpatienttype.Text, txtbarcode.Text, Val(txtno.Text), cmbmarotalstatus.Text, homepage.Label2user.Text, lblregtime.Text, txtspo2.Text, txtprbpm.Text, Val(txtviewfee.Text), cmbtitle.Text, cmbcountryname.Text, txtmanualregno.Text, Val(txtcashpay.Text), Val(txtotherpay.Text), cmbbank.Text, txtchddno.Text, Val(txtbillno.Text), 0, Val(txtmonth.Text), Val(txtdays.Text), txtrighteye.Text, txtlefteye.Text, Val(txtdiscountamt.Text), Val(txtdisper.Text)}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("insert into userwork values('REG','NEW+PRINT',?,?,?,?,?,?,?,?)", cnt)
                For Each v In New Object() {txtregno.Text, DATETIMEPIKERreg.Text, txtregno.Text, txtname.Text, txtpaidfee.Text, homepage.Label2user.Text, homepage.lbltime.Text, Today}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Else
            Exit Sub
        End If
        If sender Is Button13 Then
            DateTimePicker1validupto.Text = DATETIMEPIKERreg.Value.AddDays(Val(Label73.Text))
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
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
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For Each v In New Object() {txtname.Text, txtyear.Text, cmbgender.Text, datetimetxtdateofbirth.Text, txtnameofrelation.Text, txtregno.Text, DATETIMEPIKERreg.Text, cmbrefby.Text, txtrefroomno.Text, Val(txtpaidfee.Text), txtremarks.Text, homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, cmbconsltantby.Text, txtviewfee.Text, txtaddress1.Text, txtmob1.Text, cmbpatienttype.Text, cmboccupation.Text, txtbarcode.Text, txtno.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, doctorqlf, doctortype, txtweight.Text, cmbselectrelation.Text, cmbcatogryofpatient.Text, txtaddress2.Text, cmbmarotalstatus.Text, homepage.Label2user.Text, DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtbillno.Text & "/" & txtregno.Text, txtspo2.Text, txtprbpm.Text, cmbtitle.Text, lblregtime.Text, cmbcountryname.Text, txtmanualregno.Text, txtcashpay.Text, txtotherpay.Text, cmbbank.Text, txtchddno.Text, cmbnewoldgroup.Text, txtmob2.Text, txtbillno.Text, DateTimePicker1validupto.Text, txtmonth.Text, txtdays.Text, txtrighteye.Text, txtlefteye.Text}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            Label28.Text = cmbformatname.Text
            AddOwnedForm(regview)
            regview.Show()
            regview.lblprintsetup.Text = "REG"
        End If
        txtregno.Text = Val(txtregno.Text) + 1
        txtbillno.Text = Val(txtbillno.Text) + 1
        smsregistration()
        smsreceiptsetup()
        cmbnewoldgroup.Focus()
    End Sub

    ''' <summary>
    ''' Update (in the Check To Edit panel): the payment split of the visit picked for edit, as
    ''' registrationoldnouse's Button15 writes it.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            cmd = New OleDbCommand("update registration set cashreceive=?,otherreceive=?,othertype=?,chddno=? where regid=? and regbillno=?", cnt)
            For Each v In New Object() {Val(txtcashpayedit.Text), Val(txtotherreceiveedit.Text), ComboBox18.Text, TextBox19.Text, Val(cmbsearchregnoedit.Text), Val(txtbillnoedit.Text)}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Update &amp; Print: the registration picked for edit, updated as registrationnewerp's
    ''' Button3 updates one, then printed again as Re-Print prints it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtnameedit.Text = "" Then
            AddOwnedForm(massagealert) : massagealert.Show()
            massagealert.lblalertname.Text = "PLEASE ENTER NAME"
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            Try
                cmd = New OleDbCommand("update registration set `group`=?,regdate=?,regid=?,refby=?,typeofpatient=?,namepatient=?,selectgroup=?,nameofgroup=?,address1=?,address2=?,city=?,state=?,mob1=?,mob2=?,occupation=?,dateofbirth=?,age=?,sex=?,height=?,weight=?,remarks=?,paidfee=?,refroomno=?,diagnosis=?,consltant=?,patienttype=?,barcodeno=?,patientno=?,maritalstatus=?,entrytime=?,spo2=?,prbpm=?,viewfee=?,titlename=?,countryname=?,manualregno=?,cashreceive=?,otherreceive=?,othertype=?,chddno=?,regbillno=?,agemonth=?,ageday=?,righteye=?,lefteye=?,disamt=?,disper=? where regid=? and regbillno=?", cnt)
                For Each v In New Object() {CMBgroupedit.Text, datetimepikeredit.Value.ToString("dd-MM-yyyy"), Val(txtregidedit.Text), cmbrefedit.Text, cmbcategoryofpatientedit.Text, txtnameedit.Text, cmbselectrelectionedit.Text, txtnameofrelationedit.Text, txtaddressedit1.Text, txtaddressedit2.Text, txtcityedit.Text, txtstateedit.Text, txtmob1edit.Text, txtyearedit.Text, Cmboccupationedit.Text, dateofbirthedit.Value.ToString("dd-MM-yyyy"), txtageedit.Text, cmbsexedit.Text, Val(txtheightedit.Text), Val(txtweightedit.Text), txtremarksedit.Text, Val(txtpaidfeeedit.Text), txtrefroomnoedit.Text, cmbdiagnosisedit.Text, cmbconsltantbyedit.Text, cmbpatienttypeedit.Text, txtbarcodeedit.Text, Val(txtnoed.Text), cmbmaritalstatusedit.Text, DateTimePicker4edittime.Text, txtspo2edit.Text, txtprbpmedit.Text, Val(txtviewedit.Text), cmbtitleedit.Text, cmbcountrynameedit.Text, txtmanualregedit.Text, Val(txtcashpayedit.Text), Val(txtotherreceiveedit.Text), cmbotherreceiveedit.Text, txtchddcardedit.Text, Val(txtbillnoedit.Text), Val(txtmonthedit.Text), Val(txtdayedit.Text), txtrighteyeedit.Text, txtlefteyeedit.Text, Val(txtdiscountamtedit.Text), Val(txtdisperedit.Text), Val(cmbsearchregnoedit.Text), Val(txtbillnoedit.Text)}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into userwork values('REG','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                For Each v In New Object() {txtregidedit.Text, datetimepikeredit.Text, txtregidedit.Text, txtnameedit.Text, txtpaidfeeedit.Text, homepage.Label2user.Text, homepage.lbltime.Text, Today}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            Button10.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Re-Print: the slip of the registration in the edit fields, as registrationoldnouse's
    ''' Button10 prints it.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If CMBgroupedit.Text = "NEW" Or CMBgroupedit.Text = "OLD" Then
        Else
            MsgBox("<-- Sorry Please Select Correct Group [ OLD / NEW ] -->")
            CMBgroupedit.Select()
            Exit Sub
        End If
        DateTimePicker1validuptoedit.Text = datetimepikeredit.Value.AddDays(Val(Label73.Text))
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        doctorqlf = ""
        doctortype = ""
        cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            doctorqlf = reader(0)
            doctortype = reader(1)
        End While
        reader.Close()
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        For Each v In New Object() {txtnameedit.Text, txtageedit.Text, cmbsexedit.Text, dateofbirthedit.Text, txtnameofrelationedit.Text, txtregidedit.Text, datetimepikeredit.Text, cmbrefedit.Text, txtrefroomnoedit.Text, txtpaidfeeedit.Text, txtremarksedit.Text, homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, cmbconsltantbyedit.Text, txtviewedit.Text, txtaddressedit1.Text, txtmob1edit.Text, cmbpatienttypeedit.Text, Cmboccupationedit.Text, txtbarcodeedit.Text, txtnoed.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, doctorqlf, doctortype, txtweightedit.Text, cmbselectrelectionedit.Text, cmbcategoryofpatientedit.Text, txtaddressedit2.Text, cmbmaritalstatusedit.Text, lblusermake.Text, datetimepikeredit.Value.ToString("yyyy") & "/" & txtbillnoedit.Text & "/" & txtregidedit.Text, txtspo2edit.Text, txtprbpmedit.Text, cmbtitleedit.Text, DateTimePicker4edittime.Text, cmbcountrynameedit.Text, txtmanualregedit.Text, DateTimePicker1validuptoedit.Text, txtmonthedit.Text, txtdayedit.Text, txtrighteyeedit.Text, txtlefteyeedit.Text}
            cmd.Parameters.AddWithValue("?", v)
        Next
        cmd.ExecuteNonQuery()
        regview.btnopdnew.Hide()
        regview.btnopdupdate.Show()
        Label28.Text = cmbformatname.Text
        Me.AddOwnedForm(regview)
        regview.Show()
        regview.lblprintsetup.Text = "REG"
    End Sub

    ''' <summary>
    ''' A visit picked in the search list loads into the edit fields, as patientinfosearch loads
    ''' the visit picked in DataGridView2showregdetails.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick, DataGridView2showregdetails.CellClick
        If sender Is DataGridView3 Then
            DataGridView2showregdetails.Rows.Clear()
            DataGridView2showregdetails.Rows.Add(DataGridView3.CurrentRow.Cells(0).Value, DataGridView3.CurrentRow.Cells(1).Value, DataGridView3.CurrentRow.Cells(2).Value)
        End If
        patientinfosearch()
    End Sub

    ''' <summary>
    ''' Today Registation lists the day's registrations in the Delete tab, as registrationoldnouse's
    ''' Button16 does.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Me.DataGridView1registrationrpt.Rows.Clear()
        cmd = New OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where regdate between ? and ?", cnt)
        cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
        cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
        reader = cmd.ExecuteReader()
        While reader.Read()
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Delete removes the registration chosen in the Delete tab's list (Reg No and Reg Bill No), as
    ''' registrationentryeye's Delete does, and takes it off the list.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from registration where regid=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.CurrentRow.Cells(3).Value))
                cmd.ExecuteNonQuery()
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
