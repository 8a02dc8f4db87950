' Handles the per-item entry fields of the sale form: rate, quantity, discount percent, discount
' amount and tax percent. The KeyPress handlers for these fields accept only digits, backspace and
' a single decimal point. Enter moves focus and the yellow highlight along a fixed field order,
' with branches set by casebox, freqty, CheckBox5 and pointofsaleserial. Text changes recompute
' the line amount through amountcal and stripcal, which store intermediate results in disamt1,
' netsalerate1, disamtmid and taxamtmid, while lblcalculation decides whether txtamount holds the
' gross, the after-discount or the after-discount-plus-tax amount. End in the quantity, discount
' and tax fields, and Button6 without serial entry, hand over to middlecal.
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Private Sub TextBox8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        ' Space turns a tax-inclusive rate into the rate before tax, using rate minus rate × tax /
        ' (100 + tax), after saving the typed rate in lblacualrate; for example 118 at 18% gives
        ' 118 − 18 = 100. The space character itself never reaches the box, because the KeyPress
        ' filter rejects it.
        If e.KeyCode = Keys.Space Then

            ' A zero or blank tax percent would leave the rate unchanged, so the conversion is
            ' refused and focus goes to the tax field.
            If Val(txttaxper.Text) = 0 Then
                MsgBox("<-- Please Tax % -->")
                txttaxper.Select()
                Exit Sub
            End If

            lblacualrate.Text = txtsalerate.Text
            txtsalerate.Text = Math.Round(Val(txtsalerate.Text) - Val(Val(txtsalerate.Text) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)

        End If

        If e.KeyCode = Keys.Enter Then
            ' When ComboBox1 is "N", tax is forced to 0 before leaving the rate field, and that
            ' text change recalculates through the tax field's handler.
            If ComboBox1.Text = "N" Then
                txttaxper.Text = 0
            End If
            ' casebox = 1 routes entry through the case name field before quantity.
            If casebox = 1 Then
                DataGridView3.Hide()
                txtcasename.BackColor = Color.Yellow
                txtsalerate.BackColor = Color.White
                txtcasename.Select()
            Else

                DataGridView3.Hide()
                txtsalerate.BackColor = Color.White
                txtqty.BackColor = Color.Yellow
                txtqty.Select()
            End If

        End If


    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress

        ' Codes 48 to 57 (digits), 8 (backspace) and 46 (period) pass and every other key is
        ' suppressed; the second test blocks a second period once the text already has one.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If


    End Sub


    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged

        ' Any rate edit hides the lookup grid and the item group before recalculating.
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
        stripcal()
    End Sub
    Sub stripcal()


        ' amountcal runs first. Unless lblcalculation selects T or N, whose amount amountcal has
        ' set, txtamount is then set to rate × qty rounded to 2 places.
        amountcal()

        ' Label96 shows a per-unit net rate: rate less the percent discount and the flat discount,
        ' plus tax on that remainder. With rate 100, 10%, flat 5 and 18% tax: disamt1 = 10, the
        ' base is 85 and netsalerate1 = 15.3, so the label reads "Net Sale Rate:.100.3", because +
        ' binds tighter than &.
        Dim salerate As Decimal
        Label96.Show()
        salerate = Val(txtsalerate.Text) * Val(txtqty.Text)
        ' For "A" or any other value, the unrounded gross set by amountcal is replaced by the
        ' gross rounded to 2 places.
        If lblcalculation.Text <> "T" And lblcalculation.Text <> "N" Then
            txtamount.Text = Math.Round(Val(salerate), 2)
        End If
        disamt1 = Val(txtsalerate.Text) * Val(txtdisper.Text) / 100
        netsalerate1 = Val(Val(txtsalerate.Text) - Val(disamt1 + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100

        Label96.Text = "Net Sale Rate:." & Val(Val(txtsalerate.Text) - Val(disamt1 + Val(txtdisamt.Text))) + netsalerate1

    End Sub


    Private Sub TextBox9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' freeqty = 1 inserts the free-quantity field into the sequence; otherwise discount
            ' percent follows.
            If freeqty = 1 Then
                txtfreeqty.BackColor = Color.Yellow
                txtqty.BackColor = Color.White
                txtfreeqty.Select()
            Else
                txtqty.BackColor = Color.White
                txtdisper.BackColor = Color.Yellow
                txtdisper.Select()
            End If
            Exit Sub
        End If
        ' End skips the remaining fields and goes straight to middlecal.
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        stripcal()

    End Sub

    Private Sub TextBox10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtdisper.BackColor = Color.White
            txtdisamt.BackColor = Color.Yellow
            txtdisamt.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged
        ' A discount change recomputes only txtamount through amountcal; Label96 is refreshed only
        ' on rate, quantity or tax changes.
        amountcal()

    End Sub

    Private Sub TextBox11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisamt.BackColor = Color.White
            txttaxper.BackColor = Color.Yellow
            txttaxper.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub
    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisamt.TextChanged
        amountcal()

    End Sub

    Private Sub TextBox12_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxper.KeyDown

        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White

            ' With CheckBox5 ticked, the godown/branch selection is required next; otherwise focus
            ' goes to Button6.
            If CheckBox5.Checked = True Then
                cmbgodownbranchname.BackColor = Color.Yellow
                cmbgodownbranchname.Select()
            Else
                Button6.Select()
            End If

            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub
    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txttaxper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Sub amountcal()
        ' Works on the whole line rather than per unit, with disamtmid = gross × disc% / 100 and
        ' taxamtmid = (gross − disamtmid − flat discount) × tax% / 100. With rate 50, qty 4, 10%,
        ' flat 5 and 12% tax, the gross is 200 and disamtmid is 20, giving A = 200, T = 175 and N
        ' = 175 + 21 = 196. Any other lblcalculation value leaves txtamount untouched.
        disamtmid = Val(Val(txtsalerate.Text) * Val(txtqty.Text)) * Val(txtdisper.Text) / 100
        taxamtmid = Val(Val(txtsalerate.Text) * Val(txtqty.Text) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100
        If lblcalculation.Text = "A" Then
            txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text)
        End If

        If lblcalculation.Text = "T" Then
            txtamount.Text = Val(Val(txtsalerate.Text) * Val(txtqty.Text)) - Val(Val(disamtmid) + Val(txtdisamt.Text))
        End If

        If lblcalculation.Text = "N" Then
            txtamount.Text = Val(Val(txtsalerate.Text) * Val(txtqty.Text)) - Val(Val(disamtmid) + Val(txtdisamt.Text)) + taxamtmid
        End If


    End Sub
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttaxper.TextChanged
        ' stripcal already calls amountcal, but outside T and N it ends by setting the rounded
        ' gross amount. Calling amountcal again leaves the lblcalculation result in txtamount.
        stripcal()
        amountcal()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' pointofsaleserial = 1 opens serial-number entry in RichTextBox1 instead of finishing the
        ' item through middlecal.
        If pointofsaleserial = 1 Then
            chkitemserialno.Checked = True
            GroupBox2.Show()
            RichTextBox1.Select()
        Else
            GroupBox2.Hide()
            middlecal()
        End If

    End Sub

End Class
