' Loads stored registrations into the edit controls, works out a patient's age from a birth date,
' and pre-fills a repeat visit from that patient's latest bill. When RadioButton5 is checked,
' clicking a DataGridView3 row loads that visit by regid and bill number, loads the photo, and
' refills the doctor and insurance lists. Pressing Enter in TextBox2 copies the highest-numbered
' bill for the typed regid into the new-entry controls. It can recompute age, then charges nothing
' inside the Label73 day window and otherwise looks up the fee. All queries share connection.cnt,
' and most also share connection.cmd and connection.reader, so each reader is closed before that
' pair is reused.
Imports System.IO
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports QRCoder
Imports CrystalDecisions
Imports System.Drawing.Printing

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless RadioButton5 is checked. The cleared fields are blanked first, so if the
    ''' lookup throws partway, fields not yet reached stay empty instead of showing the previously
    ''' loaded patient.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If RadioButton5.Checked = True Then

            Try
                Button10.Show()
                CMBgroupedit.Text = ""
                cmbsearchregnoedit.Text = ""
                txtregidedit.Text = ""
                cmbrefedit.Text = ""
                cmbcategoryofpatientedit.Text = ""
                cmbselectrelectionedit.Text = ""
                txtnameofrelationedit.Text = ""
                txtaddressedit2.Text = ""
                txtcityedit.Text = ""
                txtstateedit.Text = ""
                txtmob1edit.Text = ""
                txtyearedit.Text = ""
                Cmboccupationedit.Text = ""
                txtageedit.Text = ""
                cmbsexedit.Text = ""
                txtheightedit.Text = ""
                txtweightedit.Text = ""
                txtremarksedit.Text = ""
                txtpaidfeeedit.Text = ""
                txtrefroomnoedit.Text = ""
                cmbdiagnosisedit.Text = ""
                cmbconsltantbyedit.Text = ""
                cmbpatienttypeedit.Text = ""
                txttimeedit.Text = ""
                Dim ds As New DataSet
                Dim qry1 As String = "select * from registration where regid=? and regbillno=?"
                Dim da1 As New OleDbDataAdapter(qry1, connection.cnt)
                ' OleDb parameters are positional, so these two AddWithValue calls must stay in
                ' the same order as the placeholders: grid cell 1 binds to regid and cell 2 binds
                ' to regbillno.
                da1.SelectCommand.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(1).Value)
                da1.SelectCommand.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(2).Value)
                Dim cb1 As OleDbCommandBuilder = New OleDbCommandBuilder(da1)
                da1.Fill(ds, "registration")
                ' The search box is filled from cmbbarcodeserach, not from the clicked grid row.
                cmbsearchregnoedit.Text = cmbbarcodeserach.Text
                ' Columns are read by ordinal from "select *", so this mapping depends on the
                ' physical column order of the registration table. Rows(0) throws when no row
                ' matches. Assigning a DBNull column straight to Text also throws, because these
                ' lines lack the & "" guard used in the TextBox2 handler. Either error is caught
                ' and shown by the MsgBox below.
                CMBgroupedit.Text = ds.Tables(0).Rows(0).Item(0)
                datetimepikeredit.Text = ds.Tables(0).Rows(0).Item(1)
                txtregidedit.Text = ds.Tables(0).Rows(0).Item(2)
                cmbrefedit.Text = ds.Tables(0).Rows(0).Item(3)
                cmbcategoryofpatientedit.Text = ds.Tables(0).Rows(0).Item(4)
                txtnameedit.Text = ds.Tables(0).Rows(0).Item(5)
                cmbselectrelectionedit.Text = ds.Tables(0).Rows(0).Item(6)
                txtnameofrelationedit.Text = ds.Tables(0).Rows(0).Item(7)
                txtaddressedit1.Text = ds.Tables(0).Rows(0).Item(8)
                txtaddressedit2.Text = ds.Tables(0).Rows(0).Item(9)
                txtcityedit.Text = ds.Tables(0).Rows(0).Item(10)
                txtstateedit.Text = ds.Tables(0).Rows(0).Item(11)
                txtmob1edit.Text = ds.Tables(0).Rows(0).Item(12)
                txtyearedit.Text = ds.Tables(0).Rows(0).Item(13)
                Cmboccupationedit.Text = ds.Tables(0).Rows(0).Item(14)
                ' Column 15 is skipped here and later loaded into dateofbirthedit. Ordinals 34, 35
                ' and 42 are never read.
                txtageedit.Text = ds.Tables(0).Rows(0).Item(16)
                cmbsexedit.Text = ds.Tables(0).Rows(0).Item(17)
                txtheightedit.Text = ds.Tables(0).Rows(0).Item(18)
                txtweightedit.Text = ds.Tables(0).Rows(0).Item(19)
                txtremarksedit.Text = ds.Tables(0).Rows(0).Item(20)
                txtpaidfeeedit.Text = ds.Tables(0).Rows(0).Item(21)
                txtrefroomnoedit.Text = ds.Tables(0).Rows(0).Item(22)
                cmbdiagnosisedit.Text = ds.Tables(0).Rows(0).Item(23)
                cmbconsltantbyedit.Text = ds.Tables(0).Rows(0).Item(24)
                cmbpatienttypeedit.Text = ds.Tables(0).Rows(0).Item(25)
                txtbarcodeedit.Text = ds.Tables(0).Rows(0).Item(26)
                txtnoed.Text = ds.Tables(0).Rows(0).Item(27)
                cmbmaritalstatusedit.Text = ds.Tables(0).Rows(0).Item(28)
                lblusermake.Text = ds.Tables(0).Rows(0).Item(29)
                ' Column 30 feeds three controls: this one, lblregtime and
                ' DateTimePicker4edittime.
                txttimeedit.Text = ds.Tables(0).Rows(0).Item(30)
                lblregtime.Text = ds.Tables(0).Rows(0).Item(30)
                txtspo2edit.Text = ds.Tables(0).Rows(0).Item(31)
                txtprbpmedit.Text = ds.Tables(0).Rows(0).Item(32)
                txtmanualregedit.Text = ds.Tables(0).Rows(0).Item(36)
                txtcashpayedit.Text = ds.Tables(0).Rows(0).Item(37)
                txtotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(38)
                cmbotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(39)
                txtchddcardedit.Text = ds.Tables(0).Rows(0).Item(40)
                txtbillnoedit.Text = ds.Tables(0).Rows(0).Item(41)
                txtmonthedit.Text = ds.Tables(0).Rows(0).Item(43)
                txtdayedit.Text = ds.Tables(0).Rows(0).Item(44)
                txtrighteyeedit.Text = ds.Tables(0).Rows(0).Item(45)
                txtlefteyeedit.Text = ds.Tables(0).Rows(0).Item(46)
                txtdiscountamtedit.Text = ds.Tables(0).Rows(0).Item(47)
                txtdisperedit.Text = ds.Tables(0).Rows(0).Item(48)
                dateofbirthedit.Text = ds.Tables(0).Rows(0).Item(15)
                DateTimePicker4edittime.Text = ds.Tables(0).Rows(0).Item(30)
                ' Column 33 fills both txtviewedit and txtregfeeedit with the same value.
                txtviewedit.Text = ds.Tables(0).Rows(0).Item(33)
                txtregfeeedit.Text = ds.Tables(0).Rows(0).Item(33)
                ' The photo file name comes from the cmbbarcodeserach text under patientpic in the
                ' startup folder. If the fallback noregpic.jpg is also absent, Load throws and the
                ' catch reports it.
                If IO.File.Exists(Application.StartupPath & "\patientpic\" & cmbbarcodeserach.Text & ".jpg") = True Then

                    picture1photo.Load(Application.StartupPath & "\patientpic\" & cmbbarcodeserach.Text & ".jpg")
                Else
                    picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")

                End If
                ' Both doctor lists are cleared before they are refilled, so repeated clicks do
                ' not pile up duplicates. Column 1 of doctornameentry is used, sorted by
                ' doctorname.
                cmbrefedit.Items.Clear()

                cmbconsltantbyedit.Items.Clear()
                connection.cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    cmbrefedit.Items.Add(connection.reader(1))

                    cmbconsltantbyedit.Items.Add(connection.reader(1))
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' This block sits outside the Try, so its errors are not shown by that MsgBox. The
            ' insurance list is never cleared; the Contains check is what keeps repeated clicks
            ' from adding duplicate names.
            connection.cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                If Not cmbcategoryofpatientedit.Items.Contains(connection.reader(0)) Then cmbcategoryofpatientedit.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Else


        End If

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


    End Sub


    Private Sub txtyearedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtyearedit.KeyDown
        ' Enter moves focus to the age box. The Enter handlers below chain focus the same way
        ' through the entry fields.
        If e.KeyCode = Keys.Enter Then

            txtageedit.Select()

        End If
    End Sub

    Private Sub txtyearedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtyearedit.SelectedIndexChanged

    End Sub

    Private Sub txtmonth_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmonth.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Subtracts months from whatever the birth-date picker currently holds, not from the
            ' registration date, so pressing Enter twice subtracts twice. Val returns a Double and
            ' CInt rounds half to even. Example: picker 15-06-2020 with "2.5" gives CInt(-2.5) =
            ' -2, so the picker becomes 15-04-2020.
            If CheckBox5.Checked = True Then

                datetimetxtdateofbirth.Value = datetimetxtdateofbirth.Value.AddMonths(CInt(-Val(txtmonth.Text)))

            End If
            txtdays.Select()
        End If
    End Sub

    Private Sub txtmonth_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmonth.KeyPress
        ' Digits (codes 48–57) pass. Backspace (8) and '.' (46) also pass, and every other key is
        ' swallowed.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        ' A second '.' is rejected once the text already contains one.
        If (Asc(e.KeyChar) = 46 And txtmonth.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtmonth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmonth.TextChanged

    End Sub

    Private Sub txtdays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdays.KeyDown
        If e.KeyCode = Keys.Enter Then

            If CheckBox5.Checked = True Then
                ' AddDays accepts a Double and nothing rounds it first, unlike the month path.
                ' Example: "1.5" moves the picker back 36 hours.
                datetimetxtdateofbirth.Value = datetimetxtdateofbirth.Value.AddDays(-Val(txtdays.Text))
            End If

            cmbgender.Select()

        End If
    End Sub

    Private Sub txtdays_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdays.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 46 And txtdays.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtdays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdays.TextChanged

    End Sub

    Private Sub txtmonthedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmonthedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Applies the same month step-back as the new-entry form to the edit form's birth
            ' date, gated by CheckBox6 instead of CheckBox5.
            If CheckBox6.Checked = True Then
                dateofbirthedit.Value = dateofbirthedit.Value.AddMonths(CInt(-Val(txtmonthedit.Text)))

            End If
            txtdayedit.Select()
        End If
    End Sub

    Private Sub txtmonthedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmonthedit.TextChanged

    End Sub

    Private Sub txtdayedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdayedit.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Fractional day counts pass straight to AddDays here as well. Focus then moves to the
            ' edit form's sex field.
            If CheckBox6.Checked = True Then
                dateofbirthedit.Value = dateofbirthedit.Value.AddDays(-Val(txtdayedit.Text))

            End If
            cmbsexedit.Select()

        End If

    End Sub

    Private Sub txtdayedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdayedit.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Finds this regid's highest bill number and stores it in lblmaxregno for the
                ' second query. If the regid has no rows, MAX returns null, which gives an empty
                ' label; Val of that is 0, and Rows(0) below then throws unless a bill 0 exists.
                connection.cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(TextBox2.Text))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    lblmaxregno.Text = connection.reader(0).ToString()
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On failure the label is blanked, so the next query runs with Val("") = 0.
                lblmaxregno.Text = ""
            End Try
            Try


                Dim ds As New DataSet
                Dim qry1 As String = "select regdate,namepatient,address1,mob1,typeofpatient,selectgroup,nameofgroup,address2,city,state,occupation,dateofbirth,age,sex,height,weight,remarks,paidfee,diagnosis,consltant,patienttype,barcodeno,namepatient,address1,manualregno,regid,refby from registration where regbillno=?"
                Dim da1 As New OleDbDataAdapter(qry1, connection.cnt)
                da1.SelectCommand.Parameters.AddWithValue("?", Val(lblmaxregno.Text))
                Dim cb1 As OleDbCommandBuilder = New OleDbCommandBuilder(da1)
                da1.Fill(ds, "registration")
                DateTimePicker2pre.Text = ds.Tables(0).Rows(0).Item(0) & ""
                txtname.Text = ds.Tables(0).Rows(0).Item(1) & ""
                lblpatientname.Text = ds.Tables(0).Rows(0).Item(1) & ""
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
                cmbgender.Text = ds.Tables(0).Rows(0).Item(13) & ""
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
                txtregno.Text = ds.Tables(0).Rows(0).Item(25) & ""
                cmbrefby.Text = ds.Tables(0).Rows(0).Item(26) & ""
                ' Age is worked out part by part, then a negative day borrows from the month and a
                ' negative month from the year. Example: birth 20-08-2000 and registration
                ' 05-03-2024 give days 14, months 6, years 23.
                If CheckBox3.Checked = True Then

                    txtddold.Text = 0
                    txtddtoday.Text = 0
                    txtdays.Text = 0
                    txtddold.Text = datetimetxtdateofbirth.Value.ToString("dd")
                    txtddtoday.Text = DATETIMEPIKERreg.Value.ToString("dd")
                    txtdays.Text = Val(txtddtoday.Text) - Val(txtddold.Text)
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
                    ' A registration month of January borrows from December of the year before,
                    ' because AddMonths(-1) rolls the year back. Example: birth 25-12-2000,
                    ' registration 10-01-2024 gives days 10-25 = -15, plus 31 = 16; months 1-12-1
                    ' = -12, plus 12 = 0; years 24-1 = 23.
                    If Val(txtdays.Text) < 0 Then
                        txtdays.Text = Val(txtdays.Text) + Date.DaysInMonth(DATETIMEPIKERreg.Value.AddMonths(-1).Year, DATETIMEPIKERreg.Value.AddMonths(-1).Month)
                        txtmonth.Text = Val(txtmonth.Text) - 1
                    End If
                    If Val(txtmonth.Text) < 0 Then
                        txtmonth.Text = Val(txtmonth.Text) + 12
                        txtyear.Text = Val(txtyear.Text) - 1
                    End If

                End If
                ' Both texts are parsed with Convert.ToDateTime under the current culture. The
                ' result counts whole days from the previous visit to the date on the homepage's
                ' today picker.
                Dim odate As DateTime = Convert.ToDateTime(DateTimePicker2pre.Text)
                Dim sysdate As DateTime = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                Dim datediff As System.TimeSpan = sysdate.Subtract(odate)
                txttotaldays.Text = Convert.ToInt32(datediff.Days)
                ' Below the day limit held in Label73, the visit is charged nothing. Example: with
                ' Label73 at "7", a visit 5 days ago zeroes the fees, while one 7 days ago goes to
                ' the feesetup lookup.
                If Val(txttotaldays.Text) < Val(Label73.Text) Then
                    txtpaidfee.Text = 0
                    txtviewfee.Text = 0
                    txtcashpay.Text = 0

                Else
                    Try

                        txtviewfee.Text = 0
                        txtpaidfee.Text = 0
                        ' The fee is keyed on the patient-type text just loaded from the previous
                        ' visit. If no row matches, view and paid fees stay 0 but txtcashpay keeps
                        ' its earlier value. Math.Round rounds half to even, so 150.5 becomes 150.
                        connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            txtviewfee.Text = (Math.Round(connection.reader(0), 0))
                            txtpaidfee.Text = (Math.Round(connection.reader(0), 0))
                            txtcashpay.Text = (Math.Round(connection.reader(0), 0))
                        End While
                        connection.reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If


            Catch ex As Exception

                MsgBox(ex.Message)
            End Try

            ' Focus moves to the name box whether or not the lookups succeeded.
            txtname.Select()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Shows the cmbregprevies box only while CheckBox2 is ticked.
        If CheckBox2.Checked = True Then
            cmbregprevies.Show()
        Else
            cmbregprevies.Hide()
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Repeats the TextBox2 age calculation when the box is ticked; unticking leaves the
        ' computed values in place. Example: birth 10-11-2015, registration 04-06-2024 gives days
        ' 4-10 = -6, plus 31 (May) = 25; months 6-11-1 = -6, plus 12 = 6; years 9-1 = 8.
        If CheckBox3.Checked = True Then
            txtddold.Text = 0
            txtddtoday.Text = 0
            txtdays.Text = 0
            txtddold.Text = datetimetxtdateofbirth.Value.ToString("dd")
            txtddtoday.Text = DATETIMEPIKERreg.Value.ToString("dd")
            txtdays.Text = Val(txtddtoday.Text) - Val(txtddold.Text)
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
            ' The day borrow uses the length of the month before the registration month, not the
            ' birth month.
            If Val(txtdays.Text) < 0 Then
                txtdays.Text = Val(txtdays.Text) + Date.DaysInMonth(DATETIMEPIKERreg.Value.AddMonths(-1).Year, DATETIMEPIKERreg.Value.AddMonths(-1).Month)
                txtmonth.Text = Val(txtmonth.Text) - 1
            End If
            If Val(txtmonth.Text) < 0 Then
                txtmonth.Text = Val(txtmonth.Text) + 12
                txtyear.Text = Val(txtyear.Text) - 1
            End If

        End If
    End Sub


    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub cmbbank_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbank.KeyDown
        ' Enter moves focus straight to Button1.
        If e.KeyCode = Keys.Enter Then

            Button1.Select()

        End If
    End Sub

    Private Sub cmbbank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbank.SelectedIndexChanged

    End Sub
End Class
