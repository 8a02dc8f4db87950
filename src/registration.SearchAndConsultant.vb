' Handles key and selection events on the registration form for finding past registrations,
' reloading an old patient into the new-registration fields, and choosing a consultant doctor
' whose room and fee then fill the fee boxes. Every lookup reuses the form-level cmd and reader on
' the shared connection cnt, running one query at a time and closing the reader before the next
' query starts. Fees follow a fixed order: registration fee from feesetup by patient type, doctor
' fee from doctornameentry, then view fee, paid fee and dues derived from them. Enter handlers
' pass focus along the input boxes, and some skip boxes that are disabled.
Imports System.Data.OleDb
Imports WebCam_Capture
Imports SoftWizSerialNoGenerator
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Partial Public Class registration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Enter with RadioButton5 checked, lists the registrations matching the typed id in
    ''' DataGridView3, then blanks the whole edit panel so no earlier patient's details sit beside
    ''' the new result list.
    ''' </summary>
    Private Sub cmbbarcodeserach_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbbarcodeserach.KeyDown
        If e.KeyCode = Keys.Enter Then
            If RadioButton5.Checked = True Then
                DataGridView3.Rows.Clear()
                ' Val reads leading digits only, so "1205A" queries regid=1205 and empty or
                ' non-numeric text queries regid=0; rows come back lowest bill number first, so
                ' several bills for one regid appear in bill order.
                cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(cmbbarcodeserach.Text) & " order by regbillno asc", cnt)
                reader = cmd.ExecuteReader()
                While (reader.Read = True)
                    ' Grid columns are filled by position in the select list: date, registration
                    ' id, bill number.
                    DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
                End While
                ' Closing here frees cnt for the next query run through cmd.
                reader.Close()
                CMBgroupedit.Text = ""
                ' This leaves cmbsearchregnoedit empty. The check in
                ' cmbregprevies_KeyDown treats only an empty box as having no edit in progress.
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
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs the same lookup and reset as the Enter handler when an item is picked from the list;
    ''' unlike that handler it also clears txttimeedit.
    ''' </summary>
    Private Sub cmbbarcodeserach_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbbarcodeserach.SelectedIndexChanged
        If RadioButton5.Checked = True Then
            DataGridView3.Rows.Clear()
            cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(cmbbarcodeserach.Text) & " order by regbillno asc", cnt)
            reader = cmd.ExecuteReader()
            While (reader.Read = True)
                DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
            End While
            reader.Close()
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
        End If
    End Sub
    ''' <summary>
    ''' Enter fetches the chosen doctor and recomputes the fee boxes, F3 opens the doctor-entry form
    ''' and F5 reloads every doctor list on the form.
    ''' </summary>
    Private Sub cmbconsltantby_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbconsltantby.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Reset first so that a name with no matching row leaves qualification and type
                ' empty and the fees at 0.
                doctorqlf = ""
                doctortype = ""
                txtpaidfee.Text = 0
                txtviewfee.Text = 0
                cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                reader = cmd.ExecuteReader()
                ' If several rows share the name, the last row read wins.
                While (reader.Read = True)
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
            ' The fees read above are replaced here, so only qualification, type and room number
            ' survive from the query; CheckBox9 decides whether the doctor fee is added, e.g.
            ' registration fee 100 and doctor fee 200 give a view fee of 100 unchecked and 300
            ' checked.
            If CheckBox9.Checked = False Then
                txtviewfee.Text = Val(txtregfee.Text)
            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
            End If
            txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
            ' Worked example: view 300, cash 250, other 0, discount 20 gives paid 250 and dues 300
            ' - (250 + 20) = 30.
            txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
            If generalon = 1 Then
                txtrighteye.Select()
            Else
                txtcashpay.Select()
            End If

        ElseIf e.KeyCode = Keys.F3 Then
            ' Shown without blocking, as a form owned by this one, so it stays above it and closes
            ' with it.
            Me.AddOwnedForm(Doctorname)
            Doctorname.Show()

        ElseIf e.KeyCode = Keys.F5 Then
            ' All four lists are cleared first so reloading does not duplicate names; index 1 of
            ' select * is taken as the doctor name, which depends on the column order of
            ' doctornameentry.
            cmbrefby.Items.Clear()
            cmbconsltantby.Items.Clear()
            cmbrefedit.Items.Clear()
            cmbconsltantbyedit.Items.Clear()
            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader()
            While (reader.Read = True)
                cmbrefedit.Items.Add(reader(1))
                cmbrefby.Items.Add(reader(1))
                cmbconsltantbyedit.Items.Add(reader(1))
                cmbconsltantby.Items.Add(reader(1))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub cmbconsltantby_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbconsltantby.KeyPress

    End Sub

    ''' <summary>
    ''' Picking a doctor rebuilds the fees from scratch: registration fee by patient type, then,
    ''' only when chkregfee is checked, the doctor's fee and details.
    ''' </summary>
    Private Sub cmbconsltantby_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbconsltantby.SelectedIndexChanged
        Try
            doctorqlf = ""
            doctortype = ""
            txtpaidfee.Text = 0
            txtdrfee.Text = 0
            txtviewfee.Text = 0
            txtregfee.Text = 0

            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            reader = cmd.ExecuteReader()
            While (reader.Read = True)
                ' Math.Round to 0 decimals rounds midpoints to the even whole number, so 150.5
                ' becomes 150 and 151.5 becomes 152.
                txtregfee.Text = Math.Round(reader(0), 0)
            End While
            reader.Close()
            If chkregfee.Checked = True Then
                CheckBox9.Checked = False
                cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
                reader = cmd.ExecuteReader()
                While (reader.Read = True)
                    doctorqlf = reader(0)
                    doctortype = reader(1)
                    txtrefroomno.Text = reader(2)
                End While
                reader.Close()
            Else
                ' Leaving here keeps the registration fee just loaded, leaves view, paid and
                ' doctor fees at 0 and does not touch cash pay.
                Exit Sub
            End If
            ' Queried again, this time to place the doctor fee according to CheckBox9.
            cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            reader = cmd.ExecuteReader()
            While (reader.Read = True)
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
            ' The whole view fee is taken as paid in cash; the dues box is not recalculated here.
            txtcashpay.Text = txtviewfee.Text
            txtpaidfee.Text = txtviewfee.Text

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on an empty box reloads the edit doctor list, then focus moves on by generalon whether
    ''' or not the list was reloaded; F3 opens the doctor-entry form modally, unlike the
    ''' new-registration box.
    ''' </summary>
    Private Sub cmbconsltantbyedit_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbconsltantbyedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbconsltantbyedit.Text = "" Then
                cmbconsltantbyedit.Items.Clear()
                cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
                reader = cmd.ExecuteReader()
                While (reader.Read = True)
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
            Me.AddOwnedForm(Doctorname)
            Doctorname.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the edit-panel fees for the picked doctor only when RadioButton2 and
    ''' chkregfeeedit are both checked.
    ''' </summary>
    Private Sub cmbconsltantbyedit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbconsltantbyedit.SelectedIndexChanged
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
                cmd = New OleDbCommand("select roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
                reader = cmd.ExecuteReader()
                While (reader.Read = True)
                    ' Last matching row wins for room number and doctor fee.
                    txtrefroomnoedit.Text = reader(0)
                    txtdrfeeedit.Text = reader(1)
                End While
                reader.Close()
                cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                reader = cmd.ExecuteReader()
                While (reader.Read = True)
                    txtregfeeedit.Text = Math.Round(reader(0), 0)
                End While
                reader.Close()
                ' CheckBox10 was set False above, so unless it is checked again elsewhere the view
                ' fee is the registration fee alone.
                If CheckBox10.Checked = False Then
                    txtviewedit.Text = Val(txtregfeeedit.Text)
                Else
                    txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)
                End If
                ' Order matters: cash pay copies paid fee while it is still 0, dues are taken
                ' against that 0, and only then is paid fee rebuilt; e.g. view 100, discount 10
                ' and other 40 give cash 0, dues 90 and paid 40.
                txtcashpayedit.Text = txtpaidfeeedit.Text
                txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
                txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Enter copies the registration with the typed regid into the new-registration fields, then
    ''' charges the patient-type fee or sets fees to 0 depending on how many days have passed since
    ''' that registration.
    ''' </summary>
    Private Sub cmbregprevies_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbregprevies.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim cm As OleDbCommandBuilder
                Dim str As String

                ds = New DataSet()
                ' Fields are read by position, so the Item numbers below follow this select list:
                ' 0 is regdate, 25 is regid and 26 is refby, with namepatient and address1 listed
                ' twice.
                str = "select regdate,namepatient,address1,mob1,typeofpatient,selectgroup,nameofgroup,address2,city,state,occupation,dateofbirth,age,sex,height,weight,remarks,paidfee,diagnosis,consltant,patienttype,barcodeno,namepatient,address1,manualregno,regid,refby from registration where regid=" & Val(cmbregprevies.Text) & ""
                da = New OleDbDataAdapter(str, cnt)
                cm = New OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                ' If no row matches, Rows(0) throws; that error, or a null column failing to
                ' convert to text, goes to the outer Catch, and the fields copied before it keep
                ' their new values.
                DateTimePicker2pre.Text = ds.Tables(0).Rows(0).Item(0)
                txtname.Text = ds.Tables(0).Rows(0).Item(1)
                lblpatientname.Text = ds.Tables(0).Rows(0).Item(1)
                txtaddress1.Text = ds.Tables(0).Rows(0).Item(2)
                txtmob1.Text = ds.Tables(0).Rows(0).Item(3)
                cmbcatogryofpatient.Text = ds.Tables(0).Rows(0).Item(4)
                cmbselectrelation.Text = ds.Tables(0).Rows(0).Item(5)
                txtnameofrelation.Text = ds.Tables(0).Rows(0).Item(6)
                txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                txtcity.Text = ds.Tables(0).Rows(0).Item(8)
                txtstate.Text = ds.Tables(0).Rows(0).Item(9)
                cmboccupation.Text = ds.Tables(0).Rows(0).Item(10)
                txtyear.Text = ds.Tables(0).Rows(0).Item(12)
                cmbgender.Text = ds.Tables(0).Rows(0).Item(13)
                txtheight.Text = ds.Tables(0).Rows(0).Item(14)
                txtweight.Text = ds.Tables(0).Rows(0).Item(15)
                txtremarks.Text = ds.Tables(0).Rows(0).Item(16)
                txtpaidfee.Text = ds.Tables(0).Rows(0).Item(17)
                cmbdiagnosis.Text = ds.Tables(0).Rows(0).Item(18)
                cmbconsltantby.Text = ds.Tables(0).Rows(0).Item(19)
                cmbpatienttype.Text = ds.Tables(0).Rows(0).Item(20)
                txtbarcode.Text = ds.Tables(0).Rows(0).Item(21)
                ' Rewrites the typed text with the stored regid, e.g. "0042" becomes the number as
                ' stored.
                cmbregprevies.Text = ds.Tables(0).Rows(0).Item(25)
                txtname.Text = ds.Tables(0).Rows(0).Item(22)
                txtaddress1.Text = ds.Tables(0).Rows(0).Item(23)
                txtmanualregno.Text = ds.Tables(0).Rows(0).Item(24)
                txtregno.Text = ds.Tables(0).Rows(0).Item(25)
                cmbrefby.Text = ds.Tables(0).Rows(0).Item(26)

                ' Days between the old registration date and the date shown on homepage;
                ' TimeSpan.Days drops partial days, so 9 days 23 hours counts as 9.
                Dim newDate As Date = Convert.ToDateTime(DateTimePicker2pre.Text)
                Dim newDate1 As Date = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                Dim difference As TimeSpan = newDate1.Subtract(newDate)
                txttotaldays.Text = Convert.ToInt32(difference.Days)

                ' Label73 is compared as a day count: with Label73 at 15, a gap of 10 days sets
                ' every fee to 0, and a gap of 15 or more loads the patient-type fee.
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
                        reader = cmd.ExecuteReader()
                        ' The same rounded amount goes to view, paid and cash boxes; if no row
                        ' matches, cash pay keeps its previous value.
                        While (reader.Read = True)
                            txtviewfee.Text = Math.Round(reader(0), 0)
                            txtpaidfee.Text = Math.Round(reader(0), 0)
                            txtcashpay.Text = Math.Round(reader(0), 0)

                        End While
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Focus moves to the name box whether or not the load succeeded.
            txtname.Select()
        End If
        ' This block runs for every key, not only Enter. On Enter, an empty cmbsearchregnoedit opens
        ' the old-registration picker. A filled box moves focus to the edit name box and the Back
        ' check below is never reached.
        If cmbsearchregnoedit.Text = "" AndAlso e.KeyCode = Keys.Enter Then
            ' The picker shows the suggest.ds registration table without running a query; the
            ' widths set assume it has at least two columns, and suggest.sign is set back to 0
            ' each time the picker opens.
            Dim ps As New patientregnoold
            Me.AddOwnedForm(ps)
            ps.Show()
            ps.DataGridView1.DataSource = suggest.ds.Tables("registration")
            ps.DataGridView1.Columns(0).Width = 100
            ps.DataGridView1.Columns(1).Width = 400
            suggest.sign = 0
        ElseIf cmbsearchregnoedit.Text <> "" Then
            txtnameedit.Select()
            Exit Sub
        End If
        ' Reached only while cmbsearchregnoedit is empty; each Back press opens another picker.
        If e.KeyCode = Keys.Back Then
            Dim ps As New patientregnoold
            Me.AddOwnedForm(ps)
            ps.Show()
            ps.DataGridView1.DataSource = suggest.ds.Tables("registration")
            ps.DataGridView1.Columns(0).Width = 100
            ps.DataGridView1.Columns(1).Width = 400
            suggest.sign = 0
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbregprevies.SelectedIndexChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Opens registrationsetup as a form owned by this one, without blocking.
    ''' </summary>
    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        Me.AddOwnedForm(registrationsetup)
        registrationsetup.Show()

    End Sub

    ''' <summary>
    ''' Enter skips to the second mobile box when the first is disabled.
    ''' </summary>
    Private Sub txtstate_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtstate.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtmob1.Enabled = False Then
                txtmob2.Select()
            Else
                txtmob1.Select()
            End If

        End If
    End Sub

    Private Sub txtstate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtstate.SelectedIndexChanged

    End Sub

    Private Sub txtcity_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Matches are exact and case-sensitive, so "PTN" is expanded to its full name but
            ' "ptn" is left as typed.
            If txtcity.Text = "PTN" Then
                txtcity.Text = "PATNA"
            End If
            If txtcity.Text = "PHU" Then
                txtcity.Text = "PHULWARI SHARIF"
            End If
            If txtcity.Text = "DNA" Then
                txtcity.Text = "DANAPUR"
            End If
            ' Focus goes to the first mobile box when the state box is disabled.
            If txtstate.Enabled = False Then
                txtmob1.Select()
            Else
                txtstate.Select()
            End If
        End If
    End Sub

    Private Sub txtcity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtcity.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' With CheckBox5 checked, the date of birth is the registration date moved back by the typed
    ''' years, e.g. "30" gives the same day 30 years earlier; empty text gives 0 years and so the
    ''' registration date itself.
    ''' </summary>
    Private Sub TextBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtyear.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CheckBox5.Checked = True Then
                datetimetxtdateofbirth.Value = DATETIMEPIKERreg.Value.AddYears(-Val(txtyear.Text))
            End If
            txtmonth.Select()

        End If
    End Sub

End Class
