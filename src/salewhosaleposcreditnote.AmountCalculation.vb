' Handles keyboard entry and live totals for a line item on the credit-note form. The quantity,
' discount-percent, discount-amount and tax-percent boxes each accept only digits, backspace and
' one decimal point. Enter moves through a fixed order: discount percent, then discount amount,
' then tax percent, then either the godown/branch combo or Button6. The End key jumps straight to
' middlecal. Text changes in these boxes trigger stripcal and/or amountcal. amountcal writes
' txtamount in one of three modes chosen by lblcalculation.
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        ' Digits (codes 48–57) pass through. Any other key except backspace (8) and period (46) is
        ' swallowed by setting Handled.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        ' A second period is refused when the text already holds one, so Val reads a single
        ' decimal number.
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        ' A quantity change runs only stripcal. txtamount is refreshed later, when a discount or
        ' tax box changes.
        stripcal()
    End Sub
    Private Sub TextBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        ' The active box is shown in yellow. The box being left turns back to white before focus
        ' moves on.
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
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged
        amountcal()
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
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdisamt.TextChanged
        amountcal()
    End Sub
    Private Sub TextBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White
            ' Focus goes to the branch combo only when CheckBox5 is checked. Otherwise it goes to
            ' Button6.
            If CheckBox5.Checked = True Then
                cmbgodownbranchname.BackColor = Color.Yellow
                cmbgodownbranchname.Select()
            Else
                Button6.Select()
            End If
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub
    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txttaxper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Example: rate 100, qty 2, discount 10%, flat discount 5, tax 18%. Percent discount is 20 and
    ''' the taxable base is 200 − 25 = 175, giving tax 31.5. Mode "A" gives 200, "T" gives 175 and
    ''' "N" gives 206.5.
    ''' </summary>
    Public Sub amountcal()
        ' Val gives 0 for an empty box, so blank fields count as zero instead of failing.
        disamtmid = (Val(txtsalerate.Text) * Val(txtqty.Text)) * Val(txtdisper.Text) / 100
        ' Tax is charged on the gross amount after both the percent discount and the flat discount
        ' are removed.
        taxamtmid = ((Val(txtsalerate.Text) * Val(txtqty.Text)) - (disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100
        ' If lblcalculation holds none of "A", "T" or "N", txtamount keeps its previous value.
        If lblcalculation.Text = "A" Then
            txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text)
        End If
        If lblcalculation.Text = "T" Then
            txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text) - (disamtmid + Val(txtdisamt.Text))
        End If
        If lblcalculation.Text = "N" Then
            txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text) - (disamtmid + Val(txtdisamt.Text)) + taxamtmid
        End If
    End Sub
    Private Sub TextBox12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttaxper.TextChanged
        ' stripcal runs before amountcal on every tax-percent change.
        stripcal()
        amountcal()
    End Sub
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' When pointofsaleserial is 1, the serial-number panel opens with focus in RichTextBox1.
        ' Otherwise the panel is hidden and middlecal runs.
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
