' Handles keyboard entry and field-to-field navigation for the item line, party header, payment
' and footer boxes of the purwhosalepos form. In most fields, pressing Enter moves the focus to
' the next field and moves the yellow highlight with it. In most item fields, pressing End calls
' middlecal instead. The numeric boxes share one keystroke filter. Changes to the rate or tax
' re-run stripcal, which fills the line amount and a net-rate label using the class-level disamt1
' and netsalerate1. The class flags casebox, freeqty and pointofsaleserial pick which field or
' panel comes next in the item chain.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.Sql
Imports System


Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub txtproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyUp


    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on MRP clears its highlight and hands the highlight and focus to the purchase rate.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmrp.BackColor = Color.White
            txtpurrate.BackColor = Color.Yellow
            txtpurrate.Select()
        End If
    End Sub
    ''' <summary>
    ''' Digits (codes 48 to 57), backspace (8) and '.' (46) are let through, and any other character
    ''' is swallowed. A second '.' is also blocked once the text already has one, so typing "12.5"
    ''' and then "." leaves "12.5".
    ''' </summary>
    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Any edit to MRP hides the item lookup grid and its group box, so a stale lookup list does
    ''' not stay on screen.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
    End Sub

    ''' <summary>
    ''' Space strips tax out of a tax-inclusive rate: rate minus rate×tax/(100+tax), rounded to 2
    ''' places. For a rate of 118 and tax of 18 this gives 118 − 2124/118 = 100. The space character
    ''' itself is then swallowed by the KeyPress filter, so it never reaches the text.
    ''' </summary>
    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpurrate.KeyDown
        If e.KeyCode = Keys.Space Then
            ' A zero or blank tax % would leave the rate unchanged, so the user is prompted and
            ' sent to the tax box instead.
            If Val(txttaxper.Text) = 0 Then
                MsgBox("<-- Please Tax % -->")
                txttaxper.Select()
                Exit Sub
            End If
            txtpurrate.Text = Math.Round((Val(txtpurrate.Text) - Val(Val(txtpurrate.Text) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text)))), 2)
        End If
        If e.KeyCode = Keys.Enter Then
            ' When ComboBox1 reads "N", the tax is forced to 0. Setting that text fires the tax
            ' box's TextChanged and so re-runs stripcal with zero tax.
            If ComboBox1.Text = "N" Then
                txttaxper.Text = 0
            End If
            ' casebox = 1 routes entry through the case name field. Any other value goes straight
            ' to quantity.
            If casebox = 1 Then
                DataGridView3.Hide()
                txtcasename.BackColor = Color.Yellow
                txtpurrate.BackColor = Color.White
                txtcasename.Select()
            Else
                DataGridView3.Hide()
                txtpurrate.BackColor = Color.White
                txtqty.BackColor = Color.Yellow
                txtqty.Select()
            End If
        Else
            Exit Sub
        End If

    End Sub
    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpurrate.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtpurrate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A rate edit hides the lookup list and recalculates the amount and the net-rate label
    ''' straight away.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpurrate.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
        stripcal()
    End Sub
    ''' <summary>
    ''' Recomputes the line amount and the net-rate label from the rate, qty, discount % and
    ''' discount amount, tax % boxes. Blank boxes count as 0 through Val. It is run when the rate or
    ''' tax text changes, but not when the discount boxes change.
    ''' </summary>
    Sub stripcal()
        Label96.Show()
        txtamount.Text = Val(txtpurrate.Text) * Val(txtqty.Text)


        Dim amt1 As New Decimal
        amt1 = Val(txtpurrate.Text) * Val(txtqty.Text)

        txtamount.Text = Math.Round(Val(amt1), 2)

        ' disamt1 and netsalerate1 are class-level fields, so their values stay readable by other
        ' members after each call. For rate 100, discount 10% and discount amount 5: disamt1 = 10,
        ' the base is 100 − 15 = 85, and netsalerate1 = 85 × 18/100 = 15.3 at 18% tax.
        disamt1 = Val(txtpurrate.Text) * Val(txtdisper.Text) / 100
        netsalerate1 = Val(Val(txtpurrate.Text) - Val((disamt1 + Val(txtdisamt.Text)))) * Val(txttaxper.Text) / 100

        ' The + binds before &, so the number is summed before it is joined to the text. With the
        ' figures above, the label reads "Net Sale Rate:.100.3".
        Label96.Text = "Net Sale Rate:." & Val(Val(txtpurrate.Text) - Val((disamt1 + Val(txtdisamt.Text)))) + netsalerate1

    End Sub

    ''' <summary>
    ''' On Enter, freeqty = 1 inserts the free-quantity box into the chain. Otherwise focus moves on
    ''' to discount %. End calls middlecal from this field.
    ''' </summary>
    Private Sub TextBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown

        If e.KeyCode = Keys.Enter Then
            If freeqty = 1 Then
                txtfreeqty.BackColor = Color.Yellow
                txtqty.BackColor = Color.White
                txtfreeqty.Select()
            Else
                txtqty.BackColor = Color.White
                txtdisper.BackColor = Color.Yellow
                txtdisper.Select()
            End If

        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This recomputes only the unrounded amount. It does not call stripcal, so the net-rate label
    ''' is not refreshed by quantity edits.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamount.Text = Val(txtpurrate.Text) * Val(txtqty.Text)
    End Sub

    ''' <summary>
    ''' The item chain continues discount % → discount amount → tax % → sale rate → trade rate →
    ''' Button6. In each of these fields except sale rate, End calls middlecal.
    ''' </summary>
    Private Sub TextBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisper.BackColor = Color.White
            txtdisamt.BackColor = Color.Yellow
            txtdisamt.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub
    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged

    End Sub

    Private Sub TextBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisamt.BackColor = Color.White
            txttaxper.BackColor = Color.Yellow
            txttaxper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub
    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisamt.TextChanged

    End Sub

    Private Sub TextBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White
            txtsaleratepur.BackColor = Color.Yellow
            txtsaleratepur.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub
    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txttaxper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A tax change re-runs stripcal. This includes the forced 0 written by the purchase-rate
    ''' handler.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttaxper.TextChanged
        stripcal()

    End Sub

    ''' <summary>
    ''' With pointofsaleserial = 1, the serial-number panel opens with its check ticked and the
    ''' focus in RichTextBox1, and middlecal waits until Button5 or End in that box. Otherwise the
    ''' panel is hidden and middlecal runs at once.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If pointofsaleserial = 1 Then
            chkitemserialno.Checked = True
            GroupBox2.Show()
            RichTextBox1.Select()
        Else
            Button6.BackColor = Color.White
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    ''' <summary>
    ''' Closes the serial panel with the check cleared, then calls middlecal. End in RichTextBox1
    ''' takes the same steps.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub

    ''' <summary>
    ''' The quick order form is made an owned form of this one before it is shown, so it stays tied
    ''' to this window.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Every validated cell in the sale grid triggers middleedit.
    ''' </summary>
    Private Sub DataGridView1sale_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub

    Private Sub DataGridView3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView3.KeyPress
        GroupBox7item.Show()
    End Sub

    ''' <summary>
    ''' Escape asks for confirmation before closing the form. Answering No leaves the form open and
    ''' lets the Enter check below run.
    ''' </summary>
    Private Sub DateTimePicker3entry_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        If e.KeyCode = Keys.Escape Then
            If MsgBox("Do You Want To Close Or Back", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Me.Close()
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter always clears the rounded-off check first, even when the date is unchanged.
            ckhroundedoff.Checked = False
            ' The two pickers are compared by their displayed text. Only a differing entry date
            ' goes through the financial-day check and the confirmation.
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then
            Else
                ' A negative value in accountwork's financial-day label makes the entry date snap
                ' to that form's financial end date before the user is asked to confirm.
                If accountwork.lblfinancialdayas.Text < 0 Then
                    DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
                End If
                ' Answering No keeps the focus on the date, and the highlight stays on it.
                If MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If
            End If
            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
            Exit Sub
        End If
    End Sub

    Private Sub RichTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RichTextBox1.KeyDown
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        Else
        End If
    End Sub

    ''' <summary>
    ''' The barcode box is shown only while barcode billing is ticked. Focus returns to the product
    ''' name in both states.
    ''' </summary>
    Private Sub chkbarcodebill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbarcodebill.CheckedChanged
        If chkbarcodebill.Checked = True Then
            txtproductname.Select()
            txtbarcodeno.Show()
        Else
            txtbarcodeno.Hide()
            txtproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' For "Cash" the cash and online amount boxes are disabled. Any other bill type enables them
    ''' and starts entry at the cash box.
    ''' </summary>
    Private Sub cmbbilltype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbbilltype.SelectedIndexChanged
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False
        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter from the godown/branch box skips ahead to Button6.
    ''' </summary>
    Private Sub cmbgodownbranchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgodownbranchname.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgodownbranchname.BackColor = Color.White
            Button6.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub cmbonlinetype_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbonlinetype.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtonline.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Escape walks back one field to address 1. Enter moves forward to the mobile number.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaddress2.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Payment entry runs cash → online type → online amount. Edits to either amount box re-run
    ''' dueamatshow.
    ''' </summary>
    Private Sub txtcash_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcash.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbonlinetype.Select()
        Else
        End If
    End Sub

    Private Sub txtcash_TextChanged(sender As Object, e As EventArgs) Handles txtcash.TextChanged
        dueamatshow()
    End Sub

    Private Sub txtonline_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtonline.TextChanged
        dueamatshow()
    End Sub

    Private Sub txtinvnopur_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvnopur.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtinvnopur.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Escape from the name goes back to the entry date. Enter goes on to address 1.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Escape Then
            DateTimePicker3entry.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            txtname.BackColor = Color.White
            txtaddress1.BackColor = Color.Yellow
            txtaddress1.Select()
        End If
    End Sub

    ''' <summary>
    ''' A disabled MRP box is skipped, so focus goes straight to the purchase rate. No highlight
    ''' colour changes on this step.
    ''' </summary>
    Private Sub txtbatchno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatchno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtmrp.Enabled = False Then
                txtpurrate.Select()
            Else
                txtmrp.Select()
            End If
        End If
    End Sub

    Private Sub txtsaleratepur_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsaleratepur.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsaleratepur.BackColor = Color.White
            txttraderate.BackColor = Color.Yellow
            txttraderate.Select()
        End If
    End Sub

    Private Sub txttraderate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttraderate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttraderate.BackColor = Color.White
            Button6.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub txtdisperfoot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisperfoot.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisperamtfoot.Select()
        End If
    End Sub

    Private Sub txtdisperamtfoot_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisperamtfoot.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtfrieghtamt.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter lands on the update button when lblupdate reads "UPDATE", and on the save button
    ''' otherwise.
    ''' </summary>
    Private Sub txtfrieghtamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfrieghtamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lblupdate.Text = "UPDATE" Then
                btnupdate.Select()
            Else
                btnsave.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bill = amount + tax + add/less + freight − (discount + discount % amount). For example, 1000
    ''' + 180 + 0 + 50 − (20 + 30) = 1180. Net = bill − return, so a return of 100 gives 1080. Only
    ''' the freight and discount-% amount boxes re-run this total here.
    ''' </summary>
    Private Sub txtfrieghtamt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfrieghtamt.TextChanged, txtdisperamtfoot.TextChanged
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) + Val(txtfrieghtamt.Text) - Val(Val(txtdisfooter.Text) + Val(txtdisperamtfoot.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
    End Sub

End Class
