' Event handlers for a patient registration form. They search registrations by id into a grid,
' look up a consultant's qualification, type, room and fee, and work out the view fee, paid amount
' and dues. They also reload an earlier registration to prefill a new one, and handle keyboard
' navigation and input filtering. Every query reuses the shared cmd and reader, so each reader is
' closed before the next command runs; otherwise the next ExecuteReader on the same connection
' would fail. Several handlers only act while a particular radio button or checkbox is set, and
' they move focus to the next field so that data entry runs on the Enter key.
Imports System.Data.OleDb

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Color
Imports System.Drawing.Graphics
Imports System.GC
Imports System.Data
Imports Microsoft.Office.Interop
Imports System.Drawing.Bitmap
Imports KeepAutomation.Barcode.Crystal
Imports GenCode128
Imports System.Windows.Forms
Imports WebCam_Capture
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    Private Sub cmbbarcodeserach_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbarcodeserach.SelectedIndexChanged
        ' Works only in the mode selected by RadioButton5. In any other mode, changing the
        ' selection does nothing.
        If RadioButton5.Checked = True Then
            DataGridView3.Rows.Clear()
            ' Val turns non-numeric text into 0, so the parameter is always a number. Rows come
            ' back ordered by bill number, so repeated registrations under one id appear in
            ' billing order.
            cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=? order by regbillno asc", connection.cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbbarcodeserach.Text))
            reader = cmd.ExecuteReader

            While reader.Read = True

                DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
            End While
            reader.Close()
            ' Clears every edit field after the grid is filled, so no values from a previously
            ' loaded record stay beside the new search results.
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


        Else


        End If

    End Sub

    Private Sub cmbconsltantby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbconsltantby.KeyDown
        ' Enter fills in the consultant's details and recomputes the fees, F3 opens the doctor
        ' entry window modally, and F5 reloads all four doctor lists.
        If e.KeyCode = Keys.Enter Then
            Try
                doctorqlf = ""
                doctortype = ""
                txtpaidfee.Text = 0
                txtviewfee.Text = 0
                cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                reader = cmd.ExecuteReader
                ' If several rows match the doctor name, the last row read wins.
                While reader.Read = True
                    txtpaidfee.Text = reader(3)
                    txtviewfee.Text = reader(3)

                    doctorqlf = reader(0)
                    doctortype = reader(1)
                    txtrefroomno.Text = reader(2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' Overwrites the doctor fee just loaded. Without CheckBox9 only the registration fee
            ' is charged; with it the doctor fee is added. For example, a registration fee of 200
            ' plus a doctor fee of 300 gives 500.
            If CheckBox9.Checked = False Then
                txtviewfee.Text = Val(txtregfee.Text)
            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
            End If
            txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)

            ' Dues are the view fee minus paid plus discount. For example, view 500, cash 300,
            ' other 0 and discount 50 give paid 300 and dues 500 - (300 + 50) = 150.
            txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
            ' When generalon is 1, focus goes to the eye field; otherwise it goes straight to cash
            ' payment.
            If generalon = 1 Then
                txtrighteye.Select()
            Else

                txtcashpay.Select()


            End If


        ElseIf e.KeyCode = Keys.F3 Then
            AddOwnedForm(Doctorname)
            Doctorname.ShowDialog()
        ElseIf e.KeyCode = Keys.F5 Then


            cmbrefby.Items.Clear()
            cmbconsltantby.Items.Clear()
            cmbrefedit.Items.Clear()
            cmbconsltantbyedit.Items.Clear()

            ' Column 1 of doctornameentry supplies the name that is added to each of the four
            ' combos, sorted by doctor name.
            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True
                cmbrefedit.Items.Add(reader(1))
                cmbrefby.Items.Add(reader(1))
                cmbconsltantbyedit.Items.Add(reader(1))
                cmbconsltantby.Items.Add(reader(1))

            End While
            reader.Close()

        Else

        End If


    End Sub

    Private Sub cmbconsltantby_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbconsltantby.KeyPress

    End Sub

    Private Sub cmbconsltantby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbconsltantby.SelectedIndexChanged

        ' Resets every fee to 0 first, so a doctor or patient type with no matching row leaves
        ' zeros rather than the previous consultant's figures.
        Try
            doctorqlf = ""
            doctortype = ""
            txtpaidfee.Text = 0
            txtdrfee.Text = 0
            txtviewfee.Text = 0

            txtregfee.Text = 0
            ' The registration fee comes from feesetup, keyed by the patient type text, and is
            ' rounded to whole units. For example, 150.6 becomes 151.
            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            reader = cmd.ExecuteReader

            While reader.Read = True


                txtregfee.Text = Math.Round(reader(0), 0)


            End While
            reader.Close()


            ' With chkregfee cleared, the handler stops here and only the registration fee has
            ' been filled in; the view, paid and doctor fees stay at 0.
            If chkregfee.Checked = True Then
                CheckBox9.Checked = False
                cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True

                    doctorqlf = reader(0)
                    doctortype = reader(1)
                    txtrefroomno.Text = reader(2)

                End While
                reader.Close()

            Else

                Exit Sub

            End If

            cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Because CheckBox9 was cleared just above, the doctor fee is written into both
                ' the view fee and the registration fee.
                If CheckBox9.Checked = False Then

                    txtviewfee.Text = reader(3)
                    txtregfee.Text = reader(3)
                Else
                    txtdrfee.Text = reader(3)
                    txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
                End If
                doctorqlf = reader(0)
                doctortype = reader(1)
                txtrefroomno.Text = reader(2)

            End While
            reader.Close()


            ' Cash and paid are both set to the full view fee, so a new selection starts with no
            ' dues.
            txtcashpay.Text = txtviewfee.Text
            txtpaidfee.Text = txtviewfee.Text

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmbconsltantbyedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbconsltantbyedit.KeyDown
        ' On Enter with an empty consultant box, the doctor list is refilled. In both cases focus
        ' then moves on to the next field, which depends on generalon.
        If e.KeyCode = Keys.Enter Then
            If cmbconsltantbyedit.Text = "" Then
                cmbconsltantbyedit.Items.Clear()
                cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True

                    cmbconsltantbyedit.Items.Add(reader(1))

                End While
                reader.Close()
                cmbconsltantbyedit.Select()

            End If
            If generalon = 1 Then
                txtrighteyeedit.Select()

            Else
                cmbpatienttypeedit.Select()

            End If
        ElseIf e.KeyCode = Keys.F3 Then
            AddOwnedForm(Doctorname)
            ' Unlike the new-registration box, F3 here opens the doctor window without blocking
            ' the form.
            Doctorname.Show()
        End If

    End Sub

    Private Sub cmbconsltantbyedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbconsltantbyedit.SelectedIndexChanged
        ' Recomputes fees only in the mode selected by RadioButton2 and only with chkregfeeedit
        ' ticked. Any other state leaves the edit fields untouched.
        If RadioButton2.Checked = True Then


            If chkregfeeedit.Checked = True Then
                CheckBox10.Checked = False

            Else

                Exit Sub

            End If
            Try

                txtpaidfeeedit.Text = 0

                txtviewedit.Text = 0
                txtviewedit.Text = 0
                txtpaidfeeedit.Text = 0
                txtdrfeeedit.Text = 0
                txtregfeeedit.Text = 0
                ' With several matching rows, the last room number and fee read are kept.
                cmd = New OleDbCommand("select roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    txtrefroomnoedit.Text = reader(0)
                    txtdrfeeedit.Text = reader(1)

                End While
                reader.Close()
                cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    txtregfeeedit.Text = Math.Round(reader(0), 0)


                End While
                reader.Close()
                ' CheckBox10 has just been cleared, so the view fee normally equals the
                ' registration fee alone.
                If CheckBox10.Checked = False Then

                    txtviewedit.Text = Val(txtregfeeedit.Text)
                Else
                    txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)

                End If

                ' The order of these three lines matters. Paid is still 0 here, so cash becomes 0
                ' and dues equal view minus discount; only then is paid rebuilt from cash and
                ' other receipts. For example, view 200, discount 20 and other 50 give cash 0,
                ' dues 180 and paid 50.
                txtcashpayedit.Text = txtpaidfeeedit.Text
                txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
                txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            Exit Sub
        End If

    End Sub

    Private Sub cmbregprevies_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregprevies.KeyDown

        ' On Enter, the registration whose id is typed is loaded into the new-registration fields,
        ' and the fees are set by how many days have passed since that visit.
        If e.KeyCode = Keys.Enter Then
            Try
                Dim ds As New DataSet

                ' The id is placed into the SQL text through Val, so any non-numeric entry becomes
                ' id 0.
                Dim sqlcmd As String = "select regdate,namepatient,address1,mob1,typeofpatient,selectgroup,nameofgroup,address2,city,state,occupation,dateofbirth,age,sex,height,weight,remarks,paidfee,diagnosis,consltant,patienttype,barcodeno,namepatient,address1,manualregno,regid from registration where regid=" & Val(cmbregprevies.Text) & ""
                Dim da As New OleDbDataAdapter(sqlcmd, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                ' Only the first row is used. If no registration matches, reading row 0 throws,
                ' and the outer Catch shows the message.
                With ds.Tables(0).Rows
                    DateTimePicker2pre.Text = .Item(0)(0)
                    txtname.Text = .Item(0)(1)
                    lblpatientname.Text = .Item(0)(1)

                    txtaddress1.Text = .Item(0)(2)
                    txtmob1.Text = .Item(0)(3)
                    cmbcatogryofpatient.Text = .Item(0)(4)
                    cmbselectrelation.Text = .Item(0)(5)
                    txtnameofrelation.Text = .Item(0)(6)
                    txtaddress2.Text = .Item(0)(7)
                    txtcity.Text = .Item(0)(8)
                    txtstate.Text = .Item(0)(9)
                    cmboccupation.Text = .Item(0)(10)
                    txtyear.Text = .Item(0)(12)
                    cmbgender.Text = .Item(0)(13)
                    txtheight.Text = .Item(0)(14)
                    txtweight.Text = .Item(0)(15)
                    txtremarks.Text = .Item(0)(16)
                    txtpaidfee.Text = .Item(0)(17)
                    cmbdiagnosis.Text = .Item(0)(18)
                    cmbconsltantby.Text = .Item(0)(19)
                    cmbpatienttype.Text = .Item(0)(20)
                    txtbarcode.Text = .Item(0)(21)


                    ' Columns 22 to 25 repeat name, address, the manual number and the id, so the
                    ' id is written back into the search box as well as the number field.
                    cmbregprevies.Text = .Item(0)(25)

                    txtname.Text = .Item(0)(22)
                    txtaddress1.Text = .Item(0)(23)
                    txtmanualregno.Text = .Item(0)(24)

                    txtregno.Text = .Item(0)(25)

                    ' The date shown in the picker is converted back to a DateTime and subtracted
                    ' from the home page's today date. TimeSpan.Days counts whole days only, so
                    ' part of a day is dropped.
                    Dim date1, date2 As DateTime
                    date1 = Convert.ToDateTime(DateTimePicker2pre.Text)
                    date2 = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)

                    Dim ts As TimeSpan = date2.Subtract(date1)
                    txttotaldays.Text = (Convert.ToInt32(ts.Days))
                    ' A visit fewer days ago than the number in Label73 costs nothing. For
                    ' example, 19 days against 30 sets every fee to 0; 30 or more reloads the fee
                    ' for the patient type.
                    If Val(txttotaldays.Text) < Val(Label73.Text) Then
                        txtpaidfee.Text = 0
                        txtviewfee.Text = 0
                        txtcashpay.Text = 0
                    Else

                        Try

                            txtviewfee.Text = 0
                            txtpaidfee.Text = 0
                            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                            reader = cmd.ExecuteReader

                            While reader.Read = True

                                txtviewfee.Text = Math.Round(reader(0), 0)
                                txtpaidfee.Text = Math.Round(reader(0), 0)
                                txtcashpay.Text = Math.Round(reader(0), 0)

                            End While
                            reader.Close()


                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                    End If
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtname.Select()

        End If

        ' After Enter, an empty edit search box opens the search window. A filled one moves
        ' focus on every key pressed in the box.
        If e.KeyCode = Keys.Enter And cmbsearchregnoedit.Text = "" Then

            ' The grid is bound to the ds in class scope, not the DataSet filled above, whose
            ' scope ends with its Try block.
            Dim search As New patientregnoold
            AddOwnedForm(search)
            search.Show()
            search.DataGridView1.DataSource = ds.Tables("registration")
            search.DataGridView1.Columns(0).Width = 100
            search.DataGridView1.Columns(1).Width = 400
            sign = 0
        ElseIf cmbsearchregnoedit.Text <> "" Then
            txtnameedit.Select()
            Exit Sub

        End If


        ' Backspace opens the same search window, but only while the edit search box is empty,
        ' because a filled box has already exited above.
        If e.KeyCode = Keys.Back Then

            Dim search2 As New patientregnoold
            AddOwnedForm(search2)
            search2.Show()
            search2.DataGridView1.DataSource = ds.Tables("registration")
            search2.DataGridView1.Columns(0).Width = 100
            search2.DataGridView1.Columns(1).Width = 400
            sign = 0
        End If

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregprevies.SelectedIndexChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AddOwnedForm(registrationsetup)
        registrationsetup.Show()

    End Sub

    Private Sub txtstate_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstate.KeyDown
        ' Skips the first mobile field when it is disabled.
        If e.KeyCode = Keys.Enter Then
            If txtmob1.Enabled = False Then

                txtmob2.Select()
            Else
                txtmob1.Select()

            End If

        End If
    End Sub

    Private Sub txtstate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtstate.SelectedIndexChanged

    End Sub

    Private Sub txtcity_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Three fixed uppercase codes expand to full city names on Enter; any other text is
            ' kept exactly as typed.
            If txtcity.Text = "PTN" Then
                txtcity.Text = "PATNA"
            End If
            If txtcity.Text = "PHU" Then
                txtcity.Text = "PHULWARI SHARIF"
            End If
            If txtcity.Text = "DNA" Then
                txtcity.Text = "DANAPUR"
            End If
            ' Goes to the state field when it is enabled, otherwise straight to the first mobile
            ' field.
            If txtstate.Enabled = False Then

                txtmob1.Select()
            Else
                txtstate.Select()

            End If

        End If

    End Sub

    Private Sub txtcity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.SelectedIndexChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtyear.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With CheckBox5 ticked, the birth date is set back from the registration date by the
            ' years entered. For example, 30 gives a date exactly 30 years earlier; a fractional
            ' entry is rounded to whole years when passed to AddYears.
            If CheckBox5.Checked = True Then
                datetimetxtdateofbirth.Value = DATETIMEPIKERreg.Value.AddYears(-Val(txtyear.Text))
            End If

            txtmonth.Select()

        End If
    End Sub

    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtyear.KeyPress
        ' Allows digits (codes 48 to 57), backspace (8) and one period (46), and swallows every
        ' other key. For example, typing "." into "12." is blocked.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtyear.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtyear.TextChanged

    End Sub

    Private Sub ComboBox1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmob2.GotFocus
        ' Opens the second mobile list as soon as it takes focus, so stored numbers are shown
        ' without a click.
        txtmob2.DroppedDown = True


    End Sub


    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob2.KeyDown
        ' Enter moves to the years field, which is the next field in entry order.
        If e.KeyCode = Keys.Enter Then
            txtyear.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob2.SelectedIndexChanged
    End Sub
End Class
