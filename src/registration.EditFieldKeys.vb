' Handles keyboard navigation and fee arithmetic on the registration form, for both the
' new-registration fields and their edit counterparts. Most KeyDown handlers turn Enter into a Tab
' or move focus to a fixed next control, and F3 opens a lookup form for doctors, diagnoses or
' fees. The diagnosis and patient-type selection handlers query the shared OleDb connection cnt
' through the form-level cmd and reader fields, filling consultant, room number and fee boxes. Two
' TextChanged handlers recompute paid and dues amounts whenever a cash, other-payment, view-fee or
' discount box changes, so many assignments elsewhere in this file trigger them as a side effect.
Imports System
Imports System.Drawing.Printing

Imports System.IO
Imports System.Data

Partial Public Class registration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the patient's photo from the patientpic folder under the startup path, named after the
    ''' second cell of the report grid's current row plus .jpg; for example, a cell value of 1024
    ''' loads patientpic\1024.jpg. When that file does not exist, noregpic.jpg from the same folder
    ''' is loaded instead.
    ''' </summary>
    Private Sub cmbregnodelete_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (File.Exists(Application.StartupPath & "\patientpic\" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ".jpg")) Then
            picture1photo.Load(Application.StartupPath & "\patientpic\" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ".jpg")

        Else
            picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
        End If
    End Sub




    Private Sub datetimepikeredit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepikeredit.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' SendKeys sends a Tab keystroke, so Enter moves focus to the next control in tab
            ' order; the other Enter-to-Tab handlers below use the same pattern.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimepikeredit_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles datetimepikeredit.ValueChanged
    End Sub

    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves on only when the group box reads exactly NEW or OLD. Any other text,
            ' including empty, shows the owned alert form, returns focus to the group box and
            ' stops here.
            If cmbnewoldgroup.Text = "NEW" Or cmbnewoldgroup.Text = "OLD" Then
            Else
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Sorry Select Correct Group [ OLD / NEW ]"
                cmbnewoldgroup.Select()

                Exit Sub
            End If

            ' With txtregno disabled, the registration number is skipped and focus goes straight
            ' to cmbrefby.
            If txtregno.Enabled = False Then
                cmbrefby.Select()
            Else
                txtregno.Select()
            End If
        Else
        End If
    End Sub


    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    Private Sub Button1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress
    End Sub

    'Group Edit KeyDow or Vaue Chage.

    Private Sub CMBgroupedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CMBgroupedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub CMBgroupedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMBgroupedit.SelectedIndexChanged

    End Sub

    Private Sub txtregidedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregidedit.KeyDown
        If e.KeyCode = Keys.Enter Then

            SendKeys.Send("{tab}")
        Else
        End If
    End Sub

    Private Sub txtregidedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregidedit.TextChanged
    End Sub

    Private Sub cmbrefedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefedit.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(Doctorname)
            Doctorname.ShowDialog()
        End If
    End Sub

    Private Sub cmbrefedit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefedit.SelectedIndexChanged

    End Sub

    Private Sub cmbtypeofpatedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcategoryofpatientedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else
        End If
    End Sub


    Private Sub cmbtypeofpatedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcategoryofpatientedit.SelectedIndexChanged

    End Sub

    Private Sub txtnameedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txtnameedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnameedit.TextChanged

    End Sub

    Private Sub txtaddressedit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddressedit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txtaddressedit1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddressedit1.TextChanged

    End Sub

    Private Sub txtaddressedit2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddressedit2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter here bypasses the tab order and jumps to the country box; the city, state and
            ' mobile handlers below likewise name their next control directly, giving the chain
            ' city, state, mobile, occupation.
            cmbcountrynameedit.Select()
        End If
    End Sub
    Private Sub txtaddressedit2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddressedit2.TextChanged

    End Sub

    Private Sub txtcityedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcityedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtstateedit.Select()
        Else
        End If
    End Sub
    Private Sub txtcityedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcityedit.TextChanged

    End Sub

    Private Sub txtstateedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstateedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1edit.Select()
        Else
        End If
    End Sub
    Private Sub txtstateedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtstateedit.TextChanged

    End Sub

    Private Sub txtmob1edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1edit.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cmboccupationedit.Select()
        Else
        End If
    End Sub
    Private Sub txtmob1edit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1edit.TextChanged

    End Sub

    Private Sub txtmob2edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txtmob2edit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Cmboccupationedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cmboccupationedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else
        End If
    End Sub
    Private Sub Cmboccupationedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmboccupationedit.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Enter from the edit date-of-birth picker jumps to txtyearedit, whose own Enter is turned
    ''' into a Tab by the shared cmbbank_KeyDown handler.
    ''' </summary>
    Private Sub dateofbirthedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dateofbirthedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtyearedit.Select()
        Else
        End If
    End Sub
    Private Sub dateofbirthedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateofbirthedit.TextChanged

    End Sub
    Private Sub dateofbirthedit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateofbirthedit.ValueChanged

    End Sub
    Private Sub txtageedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtageedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With CheckBox6 ticked, the edit date of birth is derived by stepping back from the
            ' edit registration date by the number in txtyearedit.
            If CheckBox6.Checked Then
                ' Val reads the leading number and CInt rounds it to whole years: "35" gives
                ' AddYears(-35), "35.7" gives -36, and non-numeric text gives 0, leaving the date
                ' equal to the registration date.
                dateofbirthedit.Value = datetimepikeredit.Value.AddYears(CInt(-Val(txtyearedit.Text)))
            End If
            txtmonthedit.Select()
        End If
    End Sub
    Private Sub txtageedit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtageedit.KeyPress

        ' Accepts digits (character codes 48 to 57), backspace (8) and period (46); every other
        ' key is marked handled so it never reaches the box.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> (46)) Then
            e.Handled = True
        End If
        ' Rejects a second period: with "12.5" already in the box, pressing period is swallowed,
        ' keeping at most one decimal point.
        If (Asc(e.KeyChar) = 46 And txtageedit.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtageedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtageedit.TextChanged

    End Sub

    Private Sub cmbsexedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsexedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub cmbsexedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsexedit.SelectedIndexChanged

    End Sub


    Private Sub txtheightedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' When weight is disabled, Enter skips it and goes to txtspo2.
            If (txtweightedit.Enabled = False) Then
                txtspo2.Select()
            Else
                txtweightedit.Select()
            End If
        Else
        End If
    End Sub

    Private Sub txtheightedit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Applies the same digit, backspace and single-period filter as txtageedit_KeyPress.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> (46)) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 46 And txtheightedit.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtheightedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtweightedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweightedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When the edit SpO2 box is disabled, Enter skips it and goes to the edit diagnosis.
            If (txtspo2edit.Enabled = False) Then
                cmbdiagnosisedit.Select()
            Else
                txtspo2edit.Select()
            End If
        Else
        End If
    End Sub
    Private Sub txtweightedit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweightedit.KeyPress
        ' Applies the same digit, backspace and single-period filter as txtageedit_KeyPress.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> (46)) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 46 And txtweightedit.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtweightedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweightedit.TextChanged

    End Sub

    Private Sub txtremarksedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarksedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter from remarks, and from the edit referral room number below, lands on Button3,
            ' whose own Enter handler then tabs onward.
            Button3.Select()
        Else
        End If
    End Sub
    Private Sub txtremarksedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarksedit.TextChanged

    End Sub

    Private Sub txtpaidfeeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaidfeeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter from the edit paid fee goes to remarks, so the edit fee path runs patient
            ' type, paid fee, remarks, Button3.
            txtremarksedit.Select()
        Else
        End If
    End Sub
    Private Sub txtpaidfeeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpaidfeeedit.TextChanged

    End Sub

    Private Sub txtrefroomnoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrefroomnoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else
        End If
    End Sub
    Private Sub txtrefroomnoedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrefroomnoedit.TextChanged

    End Sub
    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles cmbdiagnosis.GiveFeedback

    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdiagnosis.GotFocus
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdiagnosis.KeyDown
        ' Enter moves to the patient type; F3 opens the diagnosticname form modelessly as an owned
        ' form, so it stays above this one.
        If e.KeyCode = Keys.Enter Then
            cmbpatienttype.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(diagnosticname)
            diagnosticname.Show()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdiagnosis.SelectedIndexChanged
        Try
            ' Consultant and room are reset to 0 first, so a diagnosis with no matching row leaves
            ' 0 instead of the previous diagnosis's values.
            cmbconsltantby.Text = 0
            txtrefroomno.Text = 0

            ' Looks up the specialist doctor for the chosen diagnosis; if several rows match, the
            ' loop leaves the last one.
            cmd = New OleDb.OleDbCommand("select spldoctor from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbdiagnosis.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbconsltantby.Text = reader.Item(0)
            End While
            ' The reader is closed before the next command reuses the shared reader field and the
            ' cnt connection.
            reader.Close()

            ' This query must run after the first, because it keys on the consultant text just
            ' written; when the diagnosis has no match, it searches for a doctor named 0.
            cmd = New OleDb.OleDbCommand("select roomno from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtrefroomno.Text = reader.Item(0)

            End While
            reader.Close()
        Catch ex As Exception
            ' On failure the reader may still be open, so it is closed here to keep the shared
            ' connection usable for the next lookup.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdiagnosisedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter from the edit diagnosis ticks RadioButton1 and enables the edit patient-type
            ' box; cmbpatienttypeedit_SelectedIndexChanged recalculates fees only while
            ' RadioButton1 is checked, so this step arms it.
            RadioButton1.Checked = True
            cmbpatienttypeedit.Enabled = True
            cmbpatienttypeedit.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(diagnosticname)
            diagnosticname.Show()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdiagnosisedit.SelectedIndexChanged


        ' Does the same as ComboBox1_SelectedIndexChanged_1 for the edit fields: consultant from
        ' diagnosis, then room from consultant, in that order and with the same reset to 0.
        Try
            cmbconsltantbyedit.Text = 0
            txtrefroomnoedit.Text = 0

            cmd = New OleDb.OleDbCommand("select spldoctor from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbdiagnosisedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbconsltantbyedit.Text = reader.Item(0)
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select roomno from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtrefroomnoedit.Text = reader.Item(0)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1registration_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub cmbpatienttype_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatienttype.GotFocus
        ' Opening the drop-down on focus lets the user pick a patient type with the arrow keys
        ' straight after arriving by Enter.
        cmbpatienttype.DroppedDown = True
    End Sub

    Private Sub cmbpatienttype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttype.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(feesetup)
            feesetup.Show()
        End If
        ' F5 reloads both the new and edit patient-type lists from the first column of every
        ' feesetup row, clearing them first so entries are not doubled.
        If e.KeyCode = Keys.F5 Then
            cmbpatienttype.Items.Clear()
            cmbpatienttypeedit.Items.Clear()
            cmd = New OleDb.OleDbCommand("select * from feesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpatienttype.Items.Add(reader.Item(0))
                cmbpatienttypeedit.Items.Add(reader.Item(0))

            End While
            reader.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                ' The boxes are zeroed and refilled from feesetup's feeamt for the typed patient
                ' type, but both branches below replace txtviewfee and txtpaidfee is then
                ' recomputed, so the looked-up amount lasts only until those lines.
                txtviewfee.Text = 0
                txtpaidfee.Text = 0
                cmd = New OleDb.OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
                reader = cmd.ExecuteReader
                While reader.Read

                    txtviewfee.Text = reader.Item(0)
                    txtpaidfee.Text = reader.Item(0)

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Without CheckBox9 the view fee is the registration fee alone; with it, the doctor
            ' fee is added, so a registration fee of 100 and a doctor fee of 300 give 400.
            If CheckBox9.Checked = False Then
                txtviewfee.Text = Val(txtregfee.Text)
            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
            End If
            txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
            ' Dues are the view fee minus paid plus discount: a view fee of 400, cash of 250,
            ' other payment of 50 and discount of 20 give paid 300 and dues 80.
            txtduesamt.Text = Val(txtviewfee.Text) - Val((Val(txtpaidfee.Text) + (Val(txtdiscountamt.Text))))
            cmbconsltantby.Select()
        Else
        End If
    End Sub

    Private Sub cmbpatienttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatienttype.SelectedIndexChanged

        Try
            ' All fee boxes are reset to 0 before the lookups, so a patient type or doctor with no
            ' row leaves zeros instead of stale amounts.
            txtpaidfee.Text = 0
            txtdrfee.Text = 0
            txtviewfee.Text = 0
            txtregfee.Text = 0
            txtdiscountamt.Text = 0
            cmd = New OleDb.OleDbCommand("select feeamt,feetype from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Math.Round with 0 digits rounds the fee to a whole number, midpoint to even, so
                ' 150.5 becomes 150; the fee type label comes from the same row.
                txtregfee.Text = Math.Round(reader.Item(0), 0)
                lblfeetype.Text = reader.Item(1)
            End While
            reader.Close()

            ' Reads the current consultant's qualification, type, room and fee. The fee is taken
            ' only when CheckBox9 is ticked, otherwise txtdrfee stays 0; qualification and type
            ' are stored in the form-level fields doctorqlf and doctortype.
            cmd = New OleDb.OleDbCommand("select qualification,typeof,roomno,doctorfee from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbconsltantby.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If CheckBox9.Checked = True Then
                    txtdrfee.Text = reader.Item(3)

                End If
                doctorqlf = reader.Item(0)
                doctortype = reader.Item(1)
                txtrefroomno.Text = reader.Item(2)
            End While
            reader.Close()
            ' Each assignment to txtviewfee and txtcashpay fires txtcashpay_TextChanged, which
            ' recomputes paid and dues. txtpaidfee is then set directly to the view fee and holds
            ' that value until a watched box changes again.
            If CheckBox9.Checked = False Then
                txtviewfee.Text = Val(txtregfee.Text)
                txtcashpay.Text = txtviewfee.Text
                txtpaidfee.Text = txtviewfee.Text

            Else
                txtviewfee.Text = Val(txtregfee.Text) + Val(txtdrfee.Text)
                txtcashpay.Text = txtviewfee.Text
                txtpaidfee.Text = txtviewfee.Text

            End If

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbpatienttypeedit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatienttypeedit.GotFocus
        cmbpatienttypeedit.DroppedDown = True
    End Sub

    Private Sub cmbpatienttypeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttypeedit.KeyDown

        ' F3 and F5 behave as in cmbpatienttype_KeyDown; Enter here only moves to the edit
        ' paid-fee box and leaves recalculation to the selection handler.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(feesetup)
            feesetup.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            cmbpatienttype.Items.Clear()
            cmbpatienttypeedit.Items.Clear()
            cmd = New OleDb.OleDbCommand("select * from feesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpatienttype.Items.Add(reader.Item(0))
                cmbpatienttypeedit.Items.Add(reader.Item(0))
            End While
            reader.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            txtpaidfeeedit.Select()
        Else
        End If
    End Sub

    Private Sub cmbpatienttypeedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatienttypeedit.SelectedIndexChanged
        ' Recalculation runs only while RadioButton1 is checked, which ComboBox2_KeyDown sets on
        ' Enter; otherwise, changing the edit patient type leaves every edit fee box as it was.
        If RadioButton1.Checked = True Then
            Try
                txtpaidfeeedit.Text = 0
                txtviewedit.Text = 0
                txtviewedit.Text = 0
                txtpaidfeeedit.Text = 0
                txtdrfeeedit.Text = 0
                txtregfeeedit.Text = 0


                ' Unlike the new-registration path, the doctor lookup runs before the fee lookup
                ' and always takes doctorfee, with no CheckBox9 test, so the edit view fee is the
                ' registration fee plus the doctor fee.
                cmd = New OleDb.OleDbCommand("select roomno,doctorfee from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbconsltantbyedit.Text)
                reader = cmd.ExecuteReader
                While reader.Read

                    txtrefroomnoedit.Text = reader.Item(0)
                    txtdrfeeedit.Text = reader.Item(1)


                End While
                reader.Close()


                cmd = New OleDb.OleDbCommand("select feeamt,feetype from feesetup where nameoffee=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtregfeeedit.Text = Math.Round(reader.Item(0), 0)
                    lblfeetypeedit.Text = reader.Item(1)


                End While
                reader.Close()

                ' Assigning txtviewedit and txtcashpayedit each fires txtcashpayedit_TextChanged,
                ' so txtpaidfeeedit is recomputed as cash plus other between these lines; the copy
                ' into cash takes whatever that handler last wrote.
                txtviewedit.Text = Val(txtregfeeedit.Text) + Val(txtdrfeeedit.Text)
                txtcashpayedit.Text = txtpaidfeeedit.Text
                txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)

                ' For example, a registration fee of 100 and a doctor fee of 300 give a view fee
                ' of 400; with 400 paid and no discount, the dues come out 0.
                txtduesamtedit.Text = Val(txtviewedit.Text) - Val((Val(txtpaidfeeedit.Text) + (Val(txtdiscountamtedit.Text))))

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 shows or hides PictureBox1 directly, with no other state involved.
        If (CheckBox1.Checked) Then
            PictureBox1.Show()
        Else

            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' One handler serves every control in this Handles list, turning Enter into Tab; adding a
    ''' control to the list is how a field gets this behaviour.
    ''' </summary>
    Private Sub cmbbank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbank.KeyDown, cmbcatogryofpatient.KeyDown, cmbgender.KeyDown, cmbnewoldgroup.KeyDown, cmboccupation.KeyDown, _
            cmbpatientmobnoedit.KeyDown, cmbrefby.KeyDown, cmbselectrelation.KeyDown, cmbselectrelectionedit.KeyDown, _
            datetimetxtdateofbirth.KeyDown, txtaddress1.KeyDown, txtaddress2.KeyDown, txtcashpay.KeyDown, txtdays.KeyDown, _
            txtdiscountamt.KeyDown, txtdiscountamtedit.KeyDown, txtheight.KeyDown, txtlefteye.KeyDown, _
            txtlefteyeedit.KeyDown, txtmob1.KeyDown, txtmonth.KeyDown, txtname.KeyDown, txtnameofrelation.KeyDown, _
            txtnameofrelationedit.KeyDown, txtotherpay.KeyDown, txtpaidfee.KeyDown, txtpreviesyear.KeyDown, _
            txtrefroomno.KeyDown, txtregno.KeyDown, txtrighteye.KeyDown, txtrighteyeedit.KeyDown, txtweight.KeyDown, _
            txtyearedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Runs when cash, other payment, view fee or discount changes: paid is cash plus other, and
    ''' dues are the view fee minus paid and discount. Val treats empty or non-numeric text as 0, so
    ''' a blank discount counts as none, and txtpaidfee is not in the Handles list, so writing it
    ''' here does not re-enter this handler.
    ''' </summary>
    Private Sub txtcashpay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashpay.TextChanged, txtotherpay.TextChanged, txtviewfee.TextChanged, txtdiscountamt.TextChanged
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    ''' <summary>
    ''' Uses the same arithmetic for the edit boxes, with txtotherreceiveedit as the other payment;
    ''' writing txtpaidfeeedit or txtduesamtedit does not retrigger it, since neither is in the
    ''' Handles list.
    ''' </summary>
    Private Sub txtcashpayedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashpayedit.TextChanged, txtotherreceiveedit.TextChanged, txtviewedit.TextChanged, txtdiscountamtedit.TextChanged
        txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)
        txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
    End Sub
End Class
