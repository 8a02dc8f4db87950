' Runs the keyboard-driven item entry of the quotation form and adds each finished item to the
' bill. Each numeric field accepts only digits, backspace and one decimal point. Enter moves focus
' and the yellow highlight to the next field, and End commits the item, as do Button6, Button5 and
' End in RichTextBox1. stripcal refreshes the line amount and a net-rate preview while the rate or
' tax is typed. middlecal validates the fields, appends a row to DataGridView1sale, adds its
' amounts to the sale footers or to the return totals, recomputes the bill, return and net
' figures, and clears the fields for the next item.
Imports System.Data.Common
Imports Microsoft.Office.Interop
Imports System.Math
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

#Region "SPLIT ALL..CAL CPL"


    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        ' Space turns a tax-inclusive rate into a tax-exclusive one: rate − rate×tax/(100+tax), so
        ' 118 at 18% becomes 118 − 21.24/1.18 = 100. The KeyPress filter swallows the space
        ' character itself, so no space reaches the text. A tax % must already be present,
        ' otherwise the formula would leave the rate unchanged.
        If e.KeyCode = Keys.Space Then
            If Val(txttaxper.Text) = 0 Then
                MsgBox("<-- Please Tax % -->", MsgBoxStyle.OkOnly)
                txttaxper.Select()
                Exit Sub
            End If
            ' Assigning the text fires the TextChanged handler, which reruns stripcal with the new
            ' rate.
            txtsalerate.Text = Math.Round(Val(txtsalerate.Text) - Val(Val(txtsalerate.Text) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)

        End If
        If e.KeyCode = Keys.Return Then


            ' Tax is forced to zero when ComboBox1 reads "N", and that change also reruns stripcal
            ' through the tax field's TextChanged handler.
            If ComboBox1.Text = "N" Then
                txttaxper.Text = 0
            End If
            ' When casebox is 1 the next stop is txtcasename; otherwise entry goes straight to the
            ' quantity field.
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


        Else

        End If
    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        ' Only ASCII 48–57 (digits), 8 (backspace) and "." get through; any other key is marked
        ' handled and discarded.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Asc(".") Then
                e.Handled = True
            End If
        End If
        ' A second decimal point is rejected, so the text holds at most one.
        If (Asc(e.KeyChar) = Asc(".") And txtsalerate.Text.Contains(".")) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
        stripcal()
    End Sub

    ''' <summary>
    ''' Builds the live preview. The amount is rate × qty, rounded to 2 places. The label shows the
    ''' unit rate less the percentage discount and the discount amount, plus tax on that remainder.
    ''' With rate 100, 10%, discount amount 5 and tax 18: disamt1 is 10, the base is 85, tax is
    ''' 15.3, and the label shows 100.3. Here the discount amount comes off the unit rate, whereas
    ''' middlecal takes it off the whole line amount.
    ''' </summary>
    Sub stripcal()

        Label96.Show()
        txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text)
        Dim nettotal As Decimal
        nettotal = Val(txtsalerate.Text) * Val(txtqty.Text)
        txtamount.Text = Math.Round(Val((nettotal)), 2)
        ' disamt1 and netsalerate1 are form-level fields, so they keep the last preview's values
        ' after this returns.
        disamt1 = Val(txtsalerate.Text) * Val(txtdisper.Text) / 100
        netsalerate1 = Val(Val(txtsalerate.Text) - Val((disamt1 + Val(txtdisamt.Text)))) * Val(txttaxper.Text) / 100
        Label96.Text = "Net Sale Rate:." & Val(Val(txtsalerate.Text) - Val((disamt1 + Val(txtdisamt.Text)))) + netsalerate1

    End Sub


    Private Sub TextBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Return Then
            ' When freeqty is 1, Enter stops at the free quantity field; otherwise it goes
            ' straight to discount %.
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
        Else

        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress


        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Asc(".") Then
                e.Handled = True
            End If
        End If
        If (Asc(e.KeyChar) = Asc(".") And txtqty.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A quantity change updates the amount as a plain product, unrounded and without refreshing
    ''' Label96; stripcal rounds it again the next time the rate or tax changes.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text)
    End Sub

    Private Sub TextBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        ' Enter moves from discount % to the flat discount amount.
        If e.KeyCode = Keys.Return Then

            txtdisper.BackColor = Color.White
            txtdisamt.BackColor = Color.Yellow
            txtdisamt.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        Else

        End If
    End Sub

    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Asc(".") Then
                e.Handled = True
            End If
        End If
        If (Asc(e.KeyChar) = Asc(".") And txtdisper.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged

    End Sub

    Private Sub TextBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        ' Enter moves from discount amount to tax %.
        If e.KeyCode = Keys.Return Then
            txtdisamt.BackColor = Color.White
            txttaxper.BackColor = Color.Yellow
            txttaxper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        Else

        End If
    End Sub

    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Asc(".") Then
                e.Handled = True
            End If
        End If
        If (Asc(e.KeyChar) = Asc(".") And txtdisamt.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisamt.TextChanged

    End Sub

    Private Sub TextBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxper.KeyDown
        ' Enter on tax hands focus to Button6, so a further Enter clicks it and commits the item.
        If e.KeyCode = Keys.Return Then

            txttaxper.BackColor = Color.White
            Button6.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        Else

        End If
    End Sub

    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress

        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> Asc(".") Then
                e.Handled = True
            End If
        End If
        If (Asc(e.KeyChar) = Asc(".") And txttaxper.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Changing the tax refreshes the net-rate preview the same way a rate change does.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttaxper.TextChanged
        stripcal()

    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' When pointofsaleserial is 1 the commit waits: the serial panel opens and focus goes to
        ' RichTextBox1. Button5 or End in that box finishes it, and the box's text is stored in
        ' the row. Otherwise the item is committed at once.
        If pointofsaleserial = 1 Then
            chkitemserialno.Checked = True
            GroupBox2.Show()

            RichTextBox1.Select()
        Else
            GroupBox2.Hide()
            middlecal()

        End If
    End Sub


    Sub middlecal()

        ' An empty sale grid means a new bill, so the footers and return totals restart at zero
        ' instead of carrying over from an earlier one.
        If DataGridView1sale.Rows.Count = 0 Then
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            txtnetamt.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0


        End If
        ' Checks run in a fixed order. The first empty field gets a message and the focus, and
        ' nothing is added to the grid.
        If txtproductname.Text = "" Then
            MsgBox("< -- Please Check Batch No -->", MsgBoxStyle.OkOnly)
            txtproductname.Select()
            Exit Sub
        End If

        ' A blank or single-space batch number is stored as "0" rather than rejected.
        If txtbatchno.Text = "" Or txtbatchno.Text = " " Then
            txtbatchno.Text = "0"
        End If

        If txtmrp.Text = "" Then
            MsgBox("< -- Please Check Mrp Rate -->", MsgBoxStyle.OkOnly)
            txtmrp.Select()
            Exit Sub
        End If

        If txtqty.Text = "" Then
            MsgBox("< -- Please Check Qty -->", MsgBoxStyle.OkOnly)
            txtqty.Select()
            Exit Sub
        End If

        If txtsalerate.Text = "" Then
            MsgBox("< -- Please Check Sale rate -->", MsgBoxStyle.OkOnly)
            txtsalerate.Select()
            Exit Sub
        End If
        If txtdisper.Text = "" Then
            MsgBox("< -- Please Check Dis % -->", MsgBoxStyle.OkOnly)
            txtdisper.Select()

            Exit Sub
        End If

        If txtdisamt.Text = "" Then
            MsgBox("< -- Please Check Dis Amt -->", MsgBoxStyle.OkOnly)
            txtdisamt.Select()
            Exit Sub
        End If

        If txttaxper.Text = "" Then
            MsgBox("< -- Please Check Tax % -->", MsgBoxStyle.OkOnly)
            txttaxper.Select()
            Exit Sub
        End If
        ' Tax is compared as text against exactly 0, 5, 12, 18 and 28, so "5.0" or "05" fail even
        ' though they are numerically valid.
        If txttaxper.Text = "0" Or txttaxper.Text = "5" Or txttaxper.Text = "12" Or txttaxper.Text = "18" Or txttaxper.Text = "28" Then

        Else
            txttaxper.BackColor = Color.Yellow
            MsgBox("[  Please Check Tax Rate ]", MsgBoxStyle.OkOnly)
            txttaxper.Select()
            Exit Sub
        End If


        If txtfreeqty.Text = "" Then
            MsgBox("<-- Please Free Qty Check -->", MsgBoxStyle.OkOnly)
            txtfreeqty.Show()
            txtfreeqty.Select()

            Exit Sub
        End If

        ' Text comparison again: only the literal pair "0"/"0" is refused, so a quantity like
        ' "0.0" passes.
        If txtfreeqty.Text = "0" And txtqty.Text = "0" Then
            MsgBox("<-- Please check Item Qty Or Free Qty -->", MsgBoxStyle.OkOnly)
            txtqty.Select()
            Exit Sub
        End If


        ' The percentage discount is taken on the whole line amount; an amount of 200 at 10% gives
        ' 20.
        disamtmid = Val(Val(txtamount.Text) * Val(txtdisper.Text) / 100)


        ' Tax is charged after both discounts: 200 − (20 + 5) = 175 taxable, and at 18% that gives
        ' 31.5 tax and a line net of 206.5.
        taxamtmid = Val(Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text)))) * Val(txttaxper.Text) / 100

        ' Row columns run: product, batch, mrp, rate, qty, dis %, dis amt, tax %, amount, total
        ' discount, taxable, tax, net, serial text, free qty, two "0" placeholders, series. RETURN
        ' rows get a "-" text prefix on amount and tax only; discount, taxable and net stay
        ' positive.
        If txtseries.Text = "RETURN" Then

            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text,
                                       txtdisamt.Text, txttaxper.Text, "-" & txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) _
                                       , "-" & taxamtmid, Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text)
        Else
            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text,
                                     txtdisamt.Text, txttaxper.Text, txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) _
                                     , taxamtmid, Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text)

        End If

        ' Sale rows add to the visible footers, while RETURN rows add to the separate return
        ' totals below, so the two never mix.
        If txtseries.Text <> "RETURN" Then


            txtamountfooter.Text = Val(txtamountfooter.Text) + Val(txtamount.Text)
            txtdisfooter.Text = Val(txtdisfooter.Text) + Val(disamtmid) + Val(txtdisamt.Text)
            txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(taxamtmid)
        End If

        If txtseries.Text = "RETURN" Then

            totalamtreturn = Val(totalamtreturn) + Val(txtamount.Text)
            totaldisreturn = Val(totaldisreturn) + Val(disamtmid) + Val(txtdisamt.Text)
            totaltaxreturn = Val(totaltaxreturn) + Val(taxamtmid)


        End If

        ' Return = amount + tax − discount, and bill = amount + tax − (discount + add/less). With
        ' a bill of 206.5 and a return of 50, the net amount is 156.5.
        lblreturn.Text = Math.Round(totalamtreturn + totaltaxreturn - totaldisreturn, 2)
        lblbillamt.Text = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val((Val(txtdisfooter.Text) + Val(txtaddless.Text))), 2)
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)


        ' Fields reset for the next item. Setting the rate and tax text fires stripcal again,
        ' which leaves the preview at zero.
        txtproductname.Text = ""
        ' The batch resets to "-", not blank, so the blank-to-"0" rule above applies only when the
        ' user clears it.
        txtbatchno.Text = "-"
        txtmrp.Text = 0

        txtsalerate.Text = 0
        txtqty.Text = ""
        txtfreeqty.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        txtamount.Text = 0
        txtfreeqty.Text = 0
        txtcasename.Text = 0
        txttaxper.Text = 0


        DataGridView3.Hide()
        RichTextBox1.Text = "-"
        txtbarcodeno.Text = ""
        netamtreturn = 0

        txtproductname.BackColor = Color.Yellow

        DataGridView1.Rows.Clear()
        DataGridView1.Hide()
        ' The item group reopens only when CheckBox4 is checked, which happens after a click in
        ' DataGridView3.
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If

        GroupBox4.Hide()
        txtproductname.Select()
        ' The highlight on the product field is set before itemcoloursetup runs.
        itemcoloursetup()

    End Sub

#End Region

    ''' <summary>
    ''' Picking from the lookup grid marks CheckBox4, so the next commit reopens GroupBox7item for
    ''' the following item.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        CheckBox4.Checked = True
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Commits the pending item without the serial flag and closes the serial panel, mirroring
        ' End in RichTextBox1.
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub

    Private Sub DataGridView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView3.KeyPress
        GroupBox7item.Show()
    End Sub

    Private Sub DateTimePicker3entry_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        ' Escape offers to close the whole form; declining leaves it open with focus unchanged.
        If e.KeyCode = Keys.Escape Then
            Dim msg9 As Integer
            msg9 = MsgBox("Do You Want To Close Or Back", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If msg9 = vbYes Then
                Me.Close()
            End If
        End If
        ' Enter clears the rounded-off check. If the entry date differs from DateTimePicker1, the
        ' change must be confirmed; No keeps focus on the date.
        If e.KeyCode = Keys.Enter Then
            ckhroundedoff.Checked = False
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then
            Else
                Dim msg9 As Integer
                msg9 = MsgBox("Do You Want To Change Date", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                If msg9 = vbNo Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If
            End If
            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
        Else
        End If
    End Sub

    Private Sub RichTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    Private Sub cmbbilltype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbilltype.SelectedIndexChanged
        ' Cash bills lock the cash and online amount fields; any other bill type unlocks them and
        ' starts at the cash amount.
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False
        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub

    Private Sub cmbonlinetype_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbonlinetype.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtonline.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' middlecal reads this same add/less field when computing lblbillamt, where it is subtracted
    ''' together with the discount footer.
    ''' </summary>
    Private Sub txtaddless_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged
        middleedit()
    End Sub

    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress2.KeyDown
        ' Escape steps back to the first address line, and Enter moves on to the mobile number.
        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()
        Else
        End If
    End Sub

    Private Sub txtcash_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcash.KeyDown
        ' Enter chains the payment fields: cash amount, then online type, then online amount.
        If e.KeyCode = Keys.Enter Then
            cmbonlinetype.Select()
        Else
        End If
    End Sub

End Class
