' Keyboard and lookup handlers for a patient registration form that has a new-entry side and an
' edit side. Most Enter presses move focus on, either to the next control in tab order through
' SendKeys or to a chosen field that skips disabled ones. F3 on the doctor and diagnosis boxes
' opens a lookup form owned by this one. Choosing a diagnosis looks up its specialist and then
' that doctor's room. Choosing a patient type looks up the fee and rebuilds the view, cash, paid
' and dues totals, so the consultant box must be filled before the patient type. Every query
' shares connection.cmd and connection.reader, and on the normal path each reader is closed before
' the next command runs on connection.cnt.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Imaging.ImageFormat
Imports System.IO
Imports Microsoft.Office.Interop
Imports GenCode128
Imports System.Net.Mail
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

   
    ''' <summary>
    ''' Shows the photo whose file name is the value in column 1 of the report grid's current row,
    ''' read from the patientpic folder under the startup path. If no such .jpg exists it shows
    ''' noregpic.jpg instead. The grid must have a current row when this runs.
    ''' </summary>
    Private Sub cmbregnodelete_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If System.IO.File.Exists(Application.StartupPath & "\patientpic\" & Me.DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ".jpg") Then
            picture1photo.Load(Application.StartupPath & "\patientpic\" & Me.DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ".jpg")
        Else
            picture1photo.Load(Application.StartupPath & "\patientpic\" & "noregpic.jpg")
        End If
    End Sub

   
    Private Sub datetimepikeredit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles datetimepikeredit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Sending a Tab keystroke moves focus to the next control in tab order, so Enter acts
            ' like Tab here.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimepikeredit_ValueChanged(sender As Object, e As System.EventArgs) Handles datetimepikeredit.ValueChanged

    End Sub

    Private Sub DATETIMEPIKERreg_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only the exact texts NEW and OLD pass. Any other value shows the alert form and puts
            ' focus back on the group box, and Exit Sub stops focus from moving on.
            If cmbnewoldgroup.Text = "NEW" Or cmbnewoldgroup.Text = "OLD" Then

            Else
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Sorry Select Correct Group [ OLD / NEW ]"
                cmbnewoldgroup.Select()
                Exit Sub
            End If

            ' A disabled registration number box is skipped, and focus goes straight to the
            ' referred-by box.
            If txtregno.Enabled = False Then
                cmbrefby.Select()
            Else
                txtregno.Select()
            End If
            Exit Sub
        End If

    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(sender As Object, e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    Private Sub Button1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress

    End Sub

    Private Sub CMBgroupedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CMBgroupedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub



    Private Sub CMBgroupedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CMBgroupedit.SelectedIndexChanged


    End Sub

    Private Sub txtregidedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtregidedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregidedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtregidedit.TextChanged

    End Sub

    Private Sub cmbrefedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrefedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' F3 opens the doctor name form as a form owned by this one, so it stays tied to this
        ' window. Enter and F3 are checked separately, so only the key that was pressed acts.
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(Doctorname)
            Doctorname.Show()
        End If
    End Sub

    Private Sub cmbrefedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbrefedit.SelectedIndexChanged

    End Sub

    Private Sub cmbtypeofpatedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbcategoryofpatientedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtypeofpatedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbcategoryofpatientedit.SelectedIndexChanged

    End Sub

    Private Sub txtnameedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtnameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtnameedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtnameedit.TextChanged

    End Sub

    Private Sub txtaddressedit1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtaddressedit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddressedit1_TextChanged(sender As Object, e As System.EventArgs) Handles txtaddressedit1.TextChanged

    End Sub
    Private Sub txtaddressedit2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtaddressedit2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps to the country box directly instead of following the tab order.
            cmbcountrynameedit.Select()
        End If
    End Sub

    Private Sub txtaddressedit2_TextChanged(sender As Object, e As System.EventArgs) Handles txtaddressedit2.TextChanged

    End Sub

    Private Sub txtcityedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtcityedit.KeyDown
        ' City, state, first mobile and occupation are chained by explicit Select calls, so this
        ' order holds whatever the tab order is.
        If e.KeyCode = Keys.Enter Then
            txtstateedit.Select()
            Exit Sub
        End If

    End Sub

    Private Sub txtcityedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtcityedit.TextChanged

    End Sub

    Private Sub txtstateedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtstateedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1edit.Select()
            Exit Sub
        End If
    End Sub

    Private Sub txtstateedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtstateedit.TextChanged

    End Sub

    Private Sub txtmob1edit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtmob1edit.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cmboccupationedit.Select()
            Exit Sub
        End If
    End Sub

    Private Sub txtmob1edit_TextChanged(sender As Object, e As System.EventArgs) Handles txtmob1edit.TextChanged

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only for controls whose KeyDown is attached
    ''' to it at run time.
    ''' </summary>
    Private Sub txtmob2edit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob2edit_TextChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub Cmboccupationedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Cmboccupationedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Cmboccupationedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Cmboccupationedit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' From the birth date, Enter goes to the year box, which txtageedit_KeyDown reads to work out
    ''' the birth date.
    ''' </summary>
    Private Sub dateofbirthedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dateofbirthedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtyearedit.Select()
            Exit Sub
        End If
    End Sub

    Private Sub dateofbirthedit_TextChanged(sender As Object, e As System.EventArgs) Handles dateofbirthedit.TextChanged

    End Sub

    Private Sub dateofbirthedit_ValueChanged(sender As Object, e As System.EventArgs) Handles dateofbirthedit.ValueChanged


    End Sub

    Private Sub txtageedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtageedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When CheckBox6 is ticked, the birth date is worked out backward from the visit date
            ' by the number in the year box. For example, a year text of 30 sets dateofbirthedit
            ' to datetimepikeredit's date minus 30 years. Val gives 0 for empty text, which leaves
            ' the date equal to the visit date. CInt rounds a fractional count before AddYears.
            If CheckBox6.Checked = True Then
                dateofbirthedit.Value = Me.datetimepikeredit.Value.AddYears(CInt(-Val(txtyearedit.Text)))
            Else
            End If
            txtmonthedit.Select()
        End If

    End Sub

    Private Sub txtageedit_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtageedit.KeyPress
        ' ASCII codes 48 to 57 are the digits 0 to 9, and these always pass. Any other key is
        ' dropped unless it is backspace (8) or a period (46).
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else

            If (Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        ' A second period is dropped once the text already holds one, so "12.5" is accepted but
        ' "12.5." is not.
        If (Asc(e.KeyChar) = 46 And txtageedit.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtageedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtageedit.TextChanged

    End Sub

    Private Sub cmbsexedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbsexedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbsexedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbsexedit.SelectedIndexChanged

    End Sub

    Private Sub txtheightedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtheightedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When the weight box is disabled, Enter skips it and goes to the SpO2 box.
            If txtweightedit.Enabled = False Then
                txtspo2edit.Select()
            Else
                txtweightedit.Select()
            End If
        End If


    End Sub

    Private Sub txtheightedit_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtheightedit.KeyPress
        ' Same keystroke filter as the age box: digits, backspace and at most one decimal point.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else

            If (Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        If (Asc(e.KeyChar) = 46 And txtheightedit.Text.Contains(".")) Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtheightedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtheightedit.TextChanged

    End Sub

    Private Sub txtweightedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtweightedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When the SpO2 box is disabled, Enter skips it and goes to the diagnosis box.
            If txtspo2edit.Enabled = False Then
                cmbdiagnosisedit.Select()
            Else
                txtspo2edit.Select()
            End If
        End If
    End Sub

    Private Sub txtweightedit_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtweightedit.KeyPress
        ' Same digit, backspace and single-period filter for weight.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else

            If (Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        If (Asc(e.KeyChar) = 46 And txtweightedit.Text.Contains(".")) Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtweightedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtweightedit.TextChanged

    End Sub

    Private Sub txtremarksedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtremarksedit.KeyDown
        ' Enter on remarks goes to Button3, which ends the edit-side entry chain.
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub txtremarksedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtremarksedit.TextChanged

    End Sub

    Private Sub txtpaidfeeedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtpaidfeeedit.KeyDown
        ' Enter on the paid fee goes to remarks, and remarks then goes to Button3.
        If e.KeyCode = Keys.Enter Then
            txtremarksedit.Select()
            Exit Sub
        End If
    End Sub

    Private Sub txtpaidfeeedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtpaidfeeedit.TextChanged

    End Sub

    Private Sub txtrefroomnoedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtrefroomnoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the room number also goes to Button3.
            Button3.Select()
        Else

        End If

    End Sub

    Private Sub txtrefroomnoedit_TextChanged(sender As Object, e As System.EventArgs) Handles txtrefroomnoedit.TextChanged

    End Sub

    Private Sub Button3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on Button3 tabs on rather than clicking it.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_GiveFeedback(sender As Object, e As System.Windows.Forms.GiveFeedbackEventArgs) Handles cmbdiagnosis.GiveFeedback

    End Sub

    Private Sub ComboBox1_GotFocus(sender As Object, e As System.EventArgs) Handles cmbdiagnosis.GotFocus


    End Sub

    ''' <summary>
    ''' In the new-entry flow, Enter after the diagnosis goes to the patient type. F3 opens the
    ''' diagnostic name form, owned by this form.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbdiagnosis.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbpatienttype.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(diagnosticname)
            diagnosticname.Show()
        End If


    End Sub


    Private Sub ComboBox1_SelectedIndexChanged_1(sender As Object, e As System.EventArgs) Handles cmbdiagnosis.SelectedIndexChanged
        Try
            ' The consultant and room are reset to 0 first, so 0 stays when no row matches. When
            ' several rows match, the last row read wins.
            cmbconsltantby.Text = 0
            txtrefroomno.Text = 0
            connection.cmd = New OleDbCommand("select spldoctor from diagnosticname where diagnosticname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbdiagnosis.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                cmbconsltantby.Text = connection.reader.Item(0)
            End While
            ' The reader is closed before the second command because both queries share
            ' connection.reader on the same connection.
            connection.reader.Close()
            ' This lookup uses the consultant just filled by the first query, so the order of the
            ' two queries matters. If the diagnosis had no match, the query looks for a doctor
            ' named "0" and the room stays 0.
            connection.cmd = New OleDbCommand("select roomno from doctornameentry where doctorname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                txtrefroomno.Text = connection.reader.Item(0)
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' Any database error is shown in a message box, and the fields keep whatever values
            ' were written before the error.
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub ComboBox2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbdiagnosisedit.KeyDown
        ' Checking RadioButton1 here is what lets cmbpatienttypeedit_SelectedIndexChanged
        ' recalculate fees. The patient type box is enabled and focused so the user can pick a
        ' type next.
        If e.KeyCode = Keys.Enter Then
            RadioButton1.Checked = True
            cmbpatienttypeedit.Enabled = True
            cmbpatienttypeedit.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(diagnosticname)
            diagnosticname.Show()
        End If

    End Sub

    ''' <summary>
    ''' Edit-side copy of the diagnosis lookup. It fills the edit consultant from the diagnosis,
    ''' then the edit room from that consultant, with 0 left when either lookup finds nothing.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbdiagnosisedit.SelectedIndexChanged

        Try
            cmbconsltantbyedit.Text = 0
            txtrefroomnoedit.Text = 0
            connection.cmd = New OleDbCommand("select spldoctor from diagnosticname where diagnosticname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbdiagnosisedit.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                cmbconsltantbyedit.Text = connection.reader.Item(0)
            End While
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select roomno from doctornameentry where doctorname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                txtrefroomnoedit.Text = connection.reader.Item(0)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub Label26_Click(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub Label52_Click(sender As Object, e As System.EventArgs) Handles Label52.Click

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Label28_Click(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub DataGridView1registration_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub


    Private Sub cmbpatienttype_GotFocus(sender As Object, e As System.EventArgs) Handles cmbpatienttype.GotFocus
        ' Opening the drop-down on focus lets the user pick a patient type with the arrow keys and
        ' Enter.
        cmbpatienttype.DroppedDown = True

    End Sub


    Private Sub cmbpatienttype_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' The fee read here is overwritten a few lines below. The totals are rebuilt from
                ' the reg, doctor, cash and other pay boxes that
                ' cmbpatienttype_SelectedIndexChanged fills.
                txtviewfee.Text = 0
                txtpaidfee.Text = 0
                connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                connection.reader = connection.cmd.ExecuteReader
                While (connection.reader.Read)
                    txtviewfee.Text = connection.reader.Item(0)
                    txtpaidfee.Text = connection.reader.Item(0)
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' With CheckBox9 clear, only the registration fee counts. With it ticked, the doctor
            ' fee is added. For example, a reg fee of 100 and a doctor fee of 300 give 400 when
            ' ticked and 100 when clear.
            If CheckBox9.Checked = False Then

                txtviewfee.Text = Val(txtregfee.Text)

            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
            End If
            txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)

            ' Dues are the view fee minus the sum of paid and discount. For example, a view fee of
            ' 500, paid of 300 and discount of 50 give dues of 150. A negative result shows an
            ' overpayment.
            txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
            cmbconsltantby.Select()
        Else
        End If
    End Sub

    Private Sub cmbpatienttype_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbpatienttype.SelectedIndexChanged
        Try
            ' All fee boxes are zeroed first, so a patient type or consultant with no matching row
            ' leaves 0 rather than the previous patient's amounts.
            txtpaidfee.Text = 0
            txtdrfee.Text = 0
            txtviewfee.Text = 0
            txtregfee.Text = 0
            txtdiscountamt.Text = 0

            connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                ' Math.Round with 0 digits keeps a whole amount and uses banker's rounding, so 2.5
                ' becomes 2 and 3.5 becomes 4.
                txtregfee.Text = Math.Round(connection.reader.Item(0), 0)
            End While
            connection.reader.Close()
            ' The doctor row is looked up by the consultant chosen earlier, normally filled by the
            ' diagnosis lookup. The doctor fee is taken only when CheckBox9 is ticked.
            ' Qualification and type are kept in doctorqlf and doctortype for other code in the
            ' class, and the room box is also filled.
            connection.cmd = New OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            connection.reader = connection.cmd.ExecuteReader
            While (connection.reader.Read)
                If CheckBox9.Checked = True Then
                    txtdrfee.Text = connection.reader.Item(3)
                End If

                doctorqlf = connection.reader.Item(0)
                doctortype = connection.reader.Item(1)
                txtrefroomno.Text = connection.reader.Item(2)

            End While
            connection.reader.Close()

            ' For example, with CheckBox9 ticked, a reg fee of 100 and a doctor fee of 300 set the
            ' view, cash and paid boxes to 400. With it clear, all three are 100.
            If CheckBox9.Checked = False Then
                txtviewfee.Text = Val(txtregfee.Text)
                ' Cash pay takes the total once it is rebuilt.
                txtcashpay.Text = txtviewfee.Text
                txtpaidfee.Text = txtviewfee.Text
            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
                txtcashpay.Text = txtviewfee.Text
                txtpaidfee.Text = txtviewfee.Text
            End If
        Catch ex As Exception
            ' The reader is closed only if it is still open, so a failure in the middle of a query
            ' does not leave the shared reader blocking the next command.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub cmbpatienttypeedit_GotFocus(sender As Object, e As System.EventArgs) Handles cmbpatienttypeedit.GotFocus
        ' Same auto-open of the list as the new-entry patient type box.
        cmbpatienttypeedit.DroppedDown = True

    End Sub

    Private Sub cmbpatienttypeedit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttypeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter goes to the paid fee box. The fee recalculation happens on selection change,
            ' not here.
            txtpaidfeeedit.Select()
        Else

        End If
    End Sub


    Private Sub cmbpatienttypeedit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbpatienttypeedit.SelectedIndexChanged
        ' Recalculation runs only while RadioButton1 is checked. ComboBox2_KeyDown checks it, so a
        ' type change without that step leaves the edit fees untouched.
        If RadioButton1.Checked = True Then
            Try
                txtpaidfeeedit.Text = 0
                txtviewedit.Text = 0
                txtviewedit.Text = 0
                txtpaidfeeedit.Text = 0
                txtdrfeeedit.Text = 0
                txtregfeeedit.Text = 0

                ' The doctor fee and room come from the edit consultant before the fee lookup.
                ' Both are needed for the view total below.
                connection.cmd = New OleDbCommand("select roomno,doctorfee from doctornameentry where doctorname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
                connection.reader = connection.cmd.ExecuteReader
                While (connection.reader.Read)
                    txtrefroomnoedit.Text = connection.reader.Item(0)
                    txtdrfeeedit.Text = connection.reader.Item(1)
                End While
                connection.reader.Close()


                connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                connection.reader = connection.cmd.ExecuteReader
                While (connection.reader.Read)
                    txtregfeeedit.Text = Math.Round(connection.reader.Item(0), 0)
                End While
                connection.reader.Close()
                ' For example, a reg fee of 100 and a doctor fee of 300 give a view of 400. At
                ' this point the cash box takes the paid box's zero written above, so paid becomes
                ' the other-receive amount. Dues are then 400 minus the sum of paid and discount.
                txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)
                txtcashpayedit.Text = txtpaidfeeedit.Text
                txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)

                txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))


            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If

    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 only shows or hides PictureBox1. Nothing is loaded or cleared.
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
    Private Sub Button8_Click(sender As Object, e As System.EventArgs)

    End Sub
   

    Private Sub cmbbarcodeserach_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbbarcodeserach.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The visit search runs only when RadioButton5 is selected. The grid is cleared first
            ' so rows from an earlier search do not mix in.
            If RadioButton5.Checked = True Then
                Me.DataGridView3.Rows.Clear()
                connection.cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=? order by regbillno asc", connection.cnt)
                ' Val turns the typed text into a number, so text that is not numeric searches for
                ' regid 0. Matching visits are listed by bill number, lowest first.
                connection.cmd.Parameters.AddWithValue("?", Val(cmbbarcodeserach.Text))
                connection.reader = connection.cmd.ExecuteReader
                While (connection.reader.Read)
                    DataGridView3.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2))
                End While
                connection.reader.Close()

                ' Edit fields are blanked so no details of a previously loaded patient sit beside
                ' the new visit list. The search number resets to blank.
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
            End If
        End If
    End Sub
    ''' <summary>
    ''' One shared handler for many new-entry and edit controls. Enter on any of them moves focus to
    ''' the next control in tab order, so the order of fields depends on each control's TabIndex.
    ''' </summary>
    Private Sub cmbcatogryofpatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcatogryofpatient.KeyDown, cmbgender.KeyDown, cmbnewoldgroup.KeyDown, cmboccupation.KeyDown, _
            cmbpatientmobnoedit.KeyDown, cmbrefby.KeyDown, cmbselectrelation.KeyDown, cmbselectrelectionedit.KeyDown, _
            txtaddress1.KeyDown, txtaddress2.KeyDown, txtheight.KeyDown, txtmob1.KeyDown, txtname.KeyDown, _
            txtnameofrelation.KeyDown, txtnameofrelationedit.KeyDown, txtpaidfee.KeyDown, txtrefroomno.KeyDown, _
            txtregno.KeyDown, txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
