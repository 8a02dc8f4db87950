' Runs the patient, doctor and per-test billing steps of a sample-entry form. Choosing a
' registration number fills the patient fields from the registration table and locks them. A
' doctor is picked from a LIKE search shown in DataGridView1, which also loads that doctor's
' commission tests into ComboBox3. Each test line is priced in the "new" boxes, where calculatnew
' keeps line total and dues current, and Button1 appends it to DataGridView1username and adds its
' amounts into the bill totals. The form-level cmd, reader and cnt are shared by every query, so
' each read loop closes its reader before another command can run.
Imports System.Data.OleDb
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    Private Sub cmbregnoday_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregnoday.SelectedIndexChanged
        ' The single positional parameter is matched against regid using the combo's text.
        cmd = New OleDbCommand("select age,mob1,sex,consltant,refby,namepatient,address1,manualregno,agemonth,ageday from registration where regid=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbregnoday.Text)
        reader = cmd.ExecuteReader
        ' If several rows match, the fields keep the last row's values; if none match, the fields
        ' keep whatever they held before.
        While reader.Read
            txtage.Text = reader.Item(0).ToString()
            txtmob.Text = reader.Item(1).ToString()
            cmbgender.Text = reader.Item(2).ToString()
            txtconsl.Text = reader.Item(3).ToString()
            cmbdoctor.Text = reader.Item(4).ToString()
            cmbregno.Text = cmbregnoday.Text
            cmbpatient.Text = reader.Item(5).ToString()
            Label53.Text = reader.Item(5).ToString()
            txtaddress.Text = reader.Item(6).ToString()
            txtmanualregno.Text = reader.Item(7).ToString()
            ' Age parts are joined with &, e.g. age 34, agemonth 2, ageday 5 gives "34 Y ,2 M ,5
            ' D".
            txtyearmonthday.Text = reader.Item(0) & " Y ," & reader.Item(8) & " M ," & reader.Item(9) & " D"
        End While
        reader.Close()
        ' The text is converted to a number for the comparison. A positive number means an
        ' existing registration, so its patient fields are locked. Any other value unlocks them
        ' for a new patient and puts focus on the name.
        If cmbregnoday.Text > 0 Then
            cmbpatient.Enabled = False
            txtage.Enabled = False
            txtmob.Enabled = False
            cmbgender.Enabled = False
            txtconsl.Enabled = False
            cmbdoctor.Enabled = False
            txtaddress.Enabled = False
            txtmanualregno.Enabled = False
        Else
            cmbpatient.Enabled = True
            txtage.Enabled = True
            txtmob.Enabled = True
            cmbgender.Enabled = True
            txtconsl.Enabled = True
            cmbdoctor.Enabled = True
            txtaddress.Enabled = True
            txtmanualregno.Enabled = True
            cmbpatient.Select()
        End If
    End Sub

    ''' <summary>
    ''' Only with RadioButton1 checked: paid = cash + other and due = net − paid, e.g. net 500, cash
    ''' 300, other 100 gives paid 400, due 100. Val reads an empty box as 0.
    ''' </summary>
    Private Sub txtcashpay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashpay.TextChanged
        If RadioButton1.Checked = True Then
            txtpaidamt.Text = 0
            txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
            txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        End If
    End Sub

    Private Sub txtotherpay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtotherpay.TextChanged
        If RadioButton1.Checked = True Then
            txtpaidamt.Text = 0
            ' Each pass stores the same sum, so the result equals one assignment. When
            ' DataGridView1username has no rows the body never runs, paid stays 0 and due equals
            ' net.
            For i = 0 To DataGridView1username.Rows.Count - 1
                txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
            Next
            txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        End If
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the gender be chosen from the keyboard straight away.
    ''' </summary>
    Private Sub cmbgender_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgender.GotFocus
        cmbgender.DroppedDown = True
    End Sub

    Private Sub cmbgender_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        ' Enter on an empty gender shows the owned alert form and keeps focus; otherwise focus
        ' moves on to the address.
        If e.KeyCode = Keys.Enter Then
            If cmbgender.Text = "" Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Gender"
                cmbgender.Select()
            Else
                txtaddress.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbgender_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged
    End Sub

    Private Sub txtdiscountdrper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscountdrper.TextChanged
        ' Percent drives amount. For example, total 1000, 10%, other discount 50 gives doctor
        ' discount 100, net 850, cash 850 and, with other pay 0, due 0. Writing txtdiscountdramt
        ' also fires its TextChanged handler, which recomputes net again.
        If RadioButton3.Checked = True Then
            txtdiscountdramt.Text = Val(txttotalamt.Text) * Val(txtdiscountdrper.Text) / 100
            txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdisamt.Text) + Val(txtdiscountdramt.Text))
            txtcashpay.Text = txtnetamt.Text
            txtpaidamt.Text = Val(Val(txtcashpay.Text) + Val(txtotherpay.Text))
            txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        End If
    End Sub

    Private Sub txtdiscountdramt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdiscountdramt.KeyDown
        ' Key code 13 is Enter. The percent is derived from the amount, rounded to 2 places, e.g.
        ' 150 of 1000 gives 15. Setting the percent then fires the percent handler, which rewrites
        ' the amount from it.
        If e.KeyCode = 13 Then
            txtdiscountdrper.Text = Math.Round(Val(txtdiscountdramt.Text) * 100 / Val(txttotalamt.Text), 2)
        End If
    End Sub

    Private Sub txtdiscountdramt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscountdramt.TextChanged
        If RadioButton3.Checked = True Then
            ' The text is compared as a number. With no other payment, cash is reset to the whole
            ' net and Label63 is hidden. Otherwise cash keeps its typed value, Label63 shows, and
            ' the difference lands in due.
            If txtotherpay.Text = 0 Then
                Label63.Hide()
                txtpaidamt.Text = 0
                txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdiscountdramt.Text) + Val(txtdisamt.Text))
                txtcashpay.Text = txtnetamt.Text
                txtpaidamt.Text = Val(Val(txtcashpay.Text) + Val(txtotherpay.Text))
                txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
            Else
                Label63.Show()
                txtpaidamt.Text = 0
                txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdiscountdramt.Text) + Val(txtdisamt.Text))
                txtpaidamt.Text = Val(Val(txtcashpay.Text) + Val(txtotherpay.Text))
                txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
            End If
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Blank or single-space boxes become 0 so the numeric handlers that read them get a
        ' number.
        If txtdiscountdramt.Text = "" Or txtdiscountdramt.Text = " " Then
            txtdiscountdramt.Text = 0
        End If
        If txtdisper.Text = "" Or txtdisper.Text = " " Then
            txtdisper.Text = 0
        End If
        If txtdisamt.Text = "" Or txtdisamt.Text = " " Then
            txtdisamt.Text = 0
        End If

        If txtdiscountdrper.Text = "" Or txtdiscountdrper.Text = " " Then
            txtdiscountdrper.Text = 0
        End If
        ' The doctor-discount boxes are editable only while RadioButton3 is checked.
        If RadioButton3.Checked = True Then
            txtdiscountdramt.Enabled = True
            txtdiscountdrper.Enabled = True
            txtdiscountdrper.Select()
        Else
            txtdiscountdramt.Enabled = False
            txtdiscountdrper.Enabled = False
        End If
    End Sub

    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click
    End Sub

    Private Sub txttestnamenew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestnamenew.KeyDown
        ' 13 is Enter and 8 is Backspace. Enter with an empty name opens the test picker form,
        ' otherwise focus goes to the rate. Backspace reopens the picker in any case.
        If e.KeyCode = 13 Then
            DataGridView1.Hide()
            If txttestnamenew.Text = "" Then
                AddOwnedForm(inventortestnamesamplehospital)
                inventortestnamesamplehospital.Show()
            Else
                txtratenew.Select()
                Exit Sub
            End If
        End If
        If e.KeyCode = 8 Then
            DataGridView1.Hide()
            AddOwnedForm(inventortestnamesamplehospital)
            inventortestnamesamplehospital.Show()
        End If
    End Sub

    Private Sub txttestnamenew_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestnamenew.TextChanged

    End Sub

    Private Sub txtchergenew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchergenew.KeyDown
        If e.KeyCode = 13 Then
            Button1.Enabled = False
            ' A rate/charge mismatch only warns, and entry carries on. Cash received is prefilled
            ' with charge minus both discounts, e.g. 500 − (20 + 30) = 450.
            If txtratenew.Text <> txtchergenew.Text Then
                MsgBox("<-- Please Check Test Rate -->")
            End If
            txtcashrecnew.Text = Val(txtchergenew.Text) - Val(Val(txtcdisnew.Text) + Val(txtdrdisnew.Text))
            txtcdisnew.Select()
        Else
        End If
    End Sub

    Private Sub txtchergenew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtchergenew.TextChanged
        calculatnew()
    End Sub
    ''' <summary>
    ''' Line total = charge − (discount + doctor discount), and dues = total − (cash + other). It is
    ''' called from the TextChanged handlers of charge, both discounts and both receipts, so both
    ''' values follow every edit.
    ''' </summary>
    Sub calculatnew()
        txttotalnew.Text = Val(txtchergenew.Text) - Val(Val(txtcdisnew.Text) + Val(txtdrdisnew.Text))
        txtduesnew.Text = Val(txttotalnew.Text) - Val(Val(txtcashrecnew.Text) + Val(txtotherrecnew.Text))
    End Sub

    Private Sub txtcdisnew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcdisnew.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdrdisnew.Select()
        Else
        End If
    End Sub

    Private Sub txtcdisnew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcdisnew.TextChanged
        calculatnew()
    End Sub

    Private Sub txtdrdisnew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdrdisnew.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcashrecnew.Select()
        Else
        End If
    End Sub

    Private Sub txtdrdisnew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdrdisnew.TextChanged
        calculatnew()
    End Sub

    Private Sub txtcashrecnew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcashrecnew.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtotherrecnew.Select()
        Else
        End If
    End Sub

    Private Sub txtcashrecnew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcashrecnew.TextChanged
        lblcashexpcted.Text = "."
        ' The subtraction binds tighter than &, so the number shown is the remaining amount, e.g.
        ' total 450, cash 300 gives "Other Rec : 150".
        lblotherexpected.Text = "Other Rec : " & Val(txttotalnew.Text) - Val(txtcashrecnew.Text)
        calculatnew()
    End Sub

    Private Sub txtotherrecnew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtotherrecnew.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Dues are recomputed before focus leaves for the date picker.
            txtduesnew.Text = Val(txttotalnew.Text) - Val(Val(txtcashrecnew.Text) + Val(txtotherrecnew.Text))
            DateTimePicker3.Select()
        Else
        End If
    End Sub

    Private Sub txtotherrecnew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtotherrecnew.TextChanged
        lblotherexpected.Text = "."
        ' This mirrors the cash handler: with total 450 and other 100 it shows "Cash Rec : 350".
        lblcashexpcted.Text = "Cash Rec : " & Val(txttotalnew.Text) - Val(txtotherrecnew.Text)
        calculatnew()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Blank line inputs are set to 0 before they are used in the row and the totals.
        If txtchergenew.Text = "" Then
            txtchergenew.Text = 0
        End If
        If txtratenew.Text = "" Then
            txtratenew.Text = 0
        End If
        If txtcdisnew.Text = "" Then
            txtcdisnew.Text = 0
        End If
        If txtdrdisnew.Text = "" Then
            txtdrdisnew.Text = 0
        End If

        If txtcashrecnew.Text = "" Then
            txtcashrecnew.Text = 0
        End If
        If txtotherrecnew.Text = "" Then
            txtotherrecnew.Text = 0
        End If
        If txttestnamenew.Text = "" Or txttestnamenew.Text = " " Then
            MsgBox("< Please Select test name >")
            txttestnamenew.Select()
        Else
            ' The row is laid out as: "Del", 0, test name, charge, cash, id, booking date,
            ' patient, regno, 0, "No Any", discount, doctor discount, other receipt, 0, then the
            ' DateTimePicker3 date.
            DataGridView1username.Rows.Add("Del", 0, txttestnamenew.Text, txtchergenew.Text, txtcashrecnew.Text, txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0, "No Any", txtcdisnew.Text, txtdrdisnew.Text, txtotherrecnew.Text, 0, DateTimePicker3.Text)
            ' The bill totals accumulate per line. For example, adding charge 500, discounts 20
            ' and 30, cash 450 to empty totals gives net 450, paid 450, due 0. These writes also
            ' fire the discount and payment TextChanged handlers.
            txttotalamt.Text = Val(txttotalamt.Text) + Val(txtchergenew.Text)
            txtdisamt.Text = Val(txtdisamt.Text) + Val(txtcdisnew.Text)
            txtdiscountdramt.Text = Val(txtdiscountdramt.Text) + Val(txtdrdisnew.Text)
            txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdisamt.Text) + Val(txtdiscountdramt.Text))
            txtcashpay.Text = Val(txtcashpay.Text) + Val(txtcashrecnew.Text)
            txtotherpay.Text = Val(txtotherpay.Text) + Val(txtotherrecnew.Text)
            txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
            txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
            ' Clearing the line inputs fires their TextChanged handlers, which rerun calculatnew
            ' on the zeros.
            txttestnamenew.Text = ""
            txtratenew.Text = 0
            txtchergenew.Text = 0
            txtcdisnew.Text = 0
            txtdrdisnew.Text = 0
            txttotalnew.Text = 0
            txtcashrecnew.Text = 0
            txtotherrecnew.Text = 0
            txtduesnew.Text = 0
            ' The name was just cleared, so the picker form opens ready for the next test.
            If txttestnamenew.Text = "" Then
                AddOwnedForm(inventortestnamesamplehospital)
                inventortestnamesamplehospital.Show()
            Else
                txtratenew.Select()
            End If
        End If
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown


    End Sub

    Private Sub txtratenew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtratenew.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtchergenew.Select()
        Else
        End If
    End Sub

    Private Sub txtratenew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtratenew.TextChanged

    End Sub

    Private Sub cmbdoctor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctor.Click
        ' Checking CheckBox8 switches on search mode, so that typing in the combo refills the
        ' grid.
        DataGridView1.Show()
        CheckBox8.Checked = True
    End Sub

    Private Sub cmbdoctor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctor.KeyDown
        ' Escape leaves search mode and hides the results.
        If e.KeyCode = Keys.Escape Then
            CheckBox8.Checked = False
            DataGridView1.Hide()
        End If
        If e.KeyCode = Keys.Enter Then
            CheckBox8.Checked = False
            DataGridView1.Hide()
            ' An empty name or an empty result grid re-arms search and alerts. Otherwise the first
            ' cell of the current grid row becomes the doctor name.
            If cmbdoctor.Text = "" Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Doctor Name"
                CheckBox8.Checked = True
                cmbdoctor.Select()
            ElseIf DataGridView1.Rows.Count = 0 Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Doctor Name"
                CheckBox8.Checked = True
                cmbdoctor.Select()
            Else
                cmbdoctor.Text = DataGridView1.CurrentRow.Cells(0).Value
                DataGridView1.Hide()
                Try
                    ComboBox3.Items.Clear()
                    ' Only tests that have commission entries for this doctor are listed, without
                    ' duplicates.
                    cmd = New OleDbCommand("select distinct testname from commissionentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbdoctor.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ComboBox3.Items.Add(reader.Item(0))
                    End While
                    reader.Close()
                    ' With billwisecalc "N", focus goes to cmbtestname whichever way the inner
                    ' test goes. Any other value sends focus to the per-line test box.
                    If billwisecalc = "N" Then
                        If cmbtestname.Text = "" Then
                            DataGridView1.Hide()
                            cmbtestname.Select()
                        Else
                            DataGridView1.Hide()
                            cmbtestname.Select()
                        End If
                    Else
                        txttestnamenew.Select()
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' Down moves focus into the grid so a doctor can be chosen with the arrow keys. F3 opens
        ' the doctor form modally.
        If e.KeyCode = Keys.Down Then
            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(Doctorname)
            Doctorname.ShowDialog()
        End If

    End Sub

    Private Sub cmbdoctor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbdoctor.KeyPress
        ' KeyPress runs before the typed character reaches Text, so the search uses the text
        ' without the latest key. The grid is cleared first so it holds only the current substring
        ' matches.
        If CheckBox8.Checked = True Then
            DataGridView1.Rows.Clear()
            DataGridView1.Show()
            cmd = New OleDbCommand("select doctorname,qualification,mob2 from doctornameentry where doctorname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & cmbdoctor.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub cmbdoctor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctor.KeyUp

    End Sub

    Private Sub cmbdoctor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctor.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Enter in the grid picks the doctor without loading ComboBox3. With billwisecalc "N" and
        ' no test chosen, it opens the inventortestnamesample picker.
        If e.KeyCode = Keys.Enter Then
            CheckBox8.Checked = False
            cmbdoctor.Text = DataGridView1.CurrentRow.Cells(0).Value
            DataGridView1.Hide()
            If billwisecalc = "N" Then
                If cmbtestname.Text = "" Then
                    AddOwnedForm(inventortestnamesample)
                    inventortestnamesample.Show()
                Else
                    cmbtestname.Select()
                End If
            Else
                txttestnamenew.Select()
            End If
        Else
        End If
    End Sub
End Class
