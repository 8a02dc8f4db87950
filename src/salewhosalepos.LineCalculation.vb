' Validates the sale form's item entry fields, prices one line and appends it to the sale grid,
' then keeps the bill totals running. middlecal reads the product, batch, quantity, rate, discount
' and tax boxes and rejects bad input through the shared massagealert form. It computes item,
' discount, tax, taxable and net amounts into form-level fields. Those fields feed both the new
' grid row and either the footer totals or the return totals, depending on the series. After
' posting it clears the entry boxes and refocuses the product name, and clicking DataGridView3
' ticks CheckBox4, which decides whether the item group is shown after the next posting.
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    Sub middlecal()
        ' With an empty grid the footers and return totals are zeroed first, which happens even if
        ' the checks below reject the line.
        If Me.DataGridView1sale.Rows.Count = 0 Then
            Me.txtamountfooter.Text = 0
            Me.txtdisfooter.Text = 0
            Me.txttaxamtfooter.Text = 0
            Me.txtnetamt.Text = 0
            ' The return accumulators are reset together with the footers, so lblreturn below
            ' restarts from zero when the first line goes into an empty grid.
            totalamtreturn = Nothing
            totaldisreturn = Nothing
            totaltaxreturn = Nothing
            netamtreturn = Nothing
        End If

        ' Each rejection shows the shared alert as an owned form, focuses the field to correct and
        ' leaves before any row or total is touched.
        If Me.txtproductname.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check Batch No"
            Me.txtproductname.Select()
            Exit Sub
        End If
        If Me.txtbatchno.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check Batch No"
            Me.txtbatchno.Select()
            Exit Sub
        End If
        ' MRP, discount percent, discount amount and tax percent are optional and default to "0"
        ' so Val reads them as zero. Quantity and sale rate must be neither blank nor the literal
        ' "0".
        If Me.txtmrp.Text = "" Then
            Me.txtmrp.Text = "0"
        End If
        If Me.txtqty.Text = "" Or Me.txtqty.Text = "0" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check Qty"
            Me.txtqty.Select()
            Exit Sub
        End If
        If Me.txtsalerate.Text = "" Or Me.txtsalerate.Text = "0" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Check Sale Rate"
            Me.txtsalerate.Select()
            Exit Sub
        End If

        If Me.txtdisper.Text = "" Then
            Me.txtdisper.Text = "0"
        End If
        If Me.txtdisamt.Text = "" Then
            Me.txtdisamt.Text = "0"
        End If
        If Me.txttaxper.Text = "" Then
            Me.txttaxper.Text = "0"
        End If

        ' A blank godown or branch falls back to G1, and that value is written into the row.
        If Me.cmbgodownbranchname.Text = "" Then
            Me.cmbgodownbranchname.Text = "G1"
        End If

        ' Only the exact texts 0, 5, 12, 18 and 28 pass. Any other text, including "5.0" or "05",
        ' turns the field yellow and stops.
        If Me.txttaxper.Text = "0" Or Me.txttaxper.Text = "5" Or Me.txttaxper.Text = "12" Or Me.txttaxper.Text = "18" Or Me.txttaxper.Text = "28" Then

        Else

            Me.txttaxper.BackColor = Color.Yellow
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "[  Please Check Tax Rate ]"
            Me.txttaxper.Select()
            Exit Sub
        End If

        ' Free quantity may be "0" but not blank.
        If Me.txtfreeqty.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "[  Please Free Qty Check ]"
            Me.txtfreeqty.Show()
            Me.txtfreeqty.Select()
            Exit Sub
        End If
        If Me.txtfreeqty.Text = "0" And Me.txtqty.Text = "0" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "[  Please check Item Qty Or Free Qty ]"
            Me.txtqty.Select()
            Exit Sub
        End If

        ' When negativeqtysetup is 0, sold plus free quantity may not exceed the stock label. For
        ' example, qty 8 plus free 2 against stock 9 is refused, and qty is set back to 9 for the
        ' user to retry.
        If negativeqtysetup = 0 Then
            If Val(Val(Me.txtqty.Text) + Val(Me.txtfreeqty.Text)) > Val(Me.lblstocktotal.Text) Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "[  Sorry Negative Stock ]"
                Me.txtqty.Text = Me.lblstocktotal.Text
                Me.txtqty.Select()
                Exit Sub
            Else
                ' Even when within stock, a negative stock figure or a negative quantity is
                ' refused.
                If Val(Me.lblstocktotal.Text) < 0 Or Val(Me.txtqty.Text) < 0 Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "[  Sorry Negative Stock ]"
                    Me.txtproductname.Select()
                    Exit Sub
                End If
            End If
        End If
        ' With incusiverate 1 the sale rate already includes tax, so tax is taken out of the
        ' after-discount amount with a factor of tax/(100+tax) rounded to three places. For
        ' example, rate 118, qty 1, no discounts and tax 18 give a factor of 0.153, tax 18.054,
        ' taxable 99.946 and net 118.
        If incusiverate = 1 Then

            itemamt = Val(txtsalerate.Text) * Val(txtqty.Text)
            ' The percent discount is taken on the gross item amount, and the flat discount amount
            ' is subtracted in addition to it, not from the discounted value.
            disamtmid = Val(Val(itemamt) * Val(txtdisper.Text) / 100)
            lessamtmid = Convert.ToDouble(itemamt) - Val(disamtmid + Val(txtdisamt.Text))
            taxamtmid = (lessamtmid) * Math.Round((Val(txttaxper.Text)) / Val(100 + Val(txttaxper.Text)), 3)
            taxableamtmid = (Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) - Convert.ToDouble(taxamtmid))
            netamtmid = taxableamtmid + taxamtmid
        Else

            ' Otherwise tax is added on top of the after-discount amount. For example, rate 100,
            ' qty 2, 10% discount, 5 flat and tax 12 give item 200, percent discount 20, taxable
            ' 175, tax 21 and net 196.
            itemamt = Val(txtsalerate.Text) * Val(txtqty.Text)
            disamtmid = Val(Val(itemamt) * Val(txtdisper.Text) / 100)
            taxamtmid = (Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100)
            taxableamtmid = Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)))
            netamtmid = taxableamtmid + taxamtmid

        End If

        If Me.txtfreeqty.Text = "-" Then
            Me.txtfreeqty.Text = "0"
        End If
        ' lblcalculation chooses the amount column (index 8): A copies txtamount, T puts the
        ' after-discount value and N puts that value plus tax. All branches share one 22-column
        ' layout, and column 18 is rate times qty except under A, which repeats txtamount.
        If Me.lblcalculation.Text = "A" Then
            ' For RETURN lines, amount, tax and column 18 are stored as strings prefixed with "-",
            ' while discount, taxable and net stay positive. A blank lblacualrate is set to 0
            ' first.
            If Me.txtseries.Text = "RETURN" Then
                If Me.lblacualrate.Text = "" Then
                    Me.lblacualrate.Text = 0
                End If
                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
                                                          Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, "-" & Me.txtamount.Text, Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, "-" & taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
                                                          "0", "0", Me.txtseries.Text & "", "-" & Me.txtamount.Text, Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})
            Else
                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
                                                          Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, Me.txtamount.Text, Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
                                                          "0", "0", Me.txtseries.Text & "", Me.txtamount.Text, Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})
            End If

        End If

        If Me.lblcalculation.Text = "T" Then

            If Me.txtseries.Text = "RETURN" Then
                If Me.lblacualrate.Text = "" Then
                    Me.lblacualrate.Text = 0
                End If
                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
                                                          Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, "-" & (Val(itemamt) - Val(disamtmid + Val(Me.txtdisamt.Text))), Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, "-" & taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
                                                          "0", "0", Me.txtseries.Text & "", "-" & (Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text)), Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})

            Else
                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
                                                          Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, (Val(itemamt) - Val(disamtmid + Val(Me.txtdisamt.Text))), Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
                                                          "0", "0", Me.txtseries.Text & "", (Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text)), Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})
            End If

        End If
        If Me.lblcalculation.Text = "N" Then
            If Me.txtseries.Text = "RETURN" Then
                If Me.lblacualrate.Text = "" Then
                    Me.lblacualrate.Text = 0
                End If
                ' Because + binds tighter than &, the minus sign here is prefixed to the sum of
                ' the after-discount value and the tax.
                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
                                                          Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, "-" & (Val(itemamt) - Val(disamtmid + Val(Me.txtdisamt.Text))) + Convert.ToDouble(taxamtmid), Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, "-" & taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
                                                          "0", "0", Me.txtseries.Text & "", "-" & (Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text)), Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})
            Else


                Me.DataGridView1sale.Rows.Add(New Object() {Me.txtproductname.Text, Me.txtbatchno.Text, Me.txtmrp.Text, Me.txtsalerate.Text, Me.txtqty.Text, _
               Me.txtdisper.Text, Me.txtdisamt.Text, Me.txttaxper.Text, (Val(itemamt) - Val(disamtmid + Val(Me.txtdisamt.Text))) + Convert.ToDouble(taxamtmid), Convert.ToDouble(disamtmid) + Val(Me.txtdisamt.Text), taxableamtmid, taxamtmid, netamtmid, Me.RichTextBox1.Text, Me.txtfreeqty.Text, _
               "0", "0", Me.txtseries.Text & "", (Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text)), Me.cmbgodownbranchname.Text, lblacualrate.Text, 0})
            End If

        End If

        ' Sale lines add to the visible footers. RETURN lines go only into the return
        ' accumulators, so they lower the net through lblreturn rather than through the footers.
        If Me.txtseries.Text <> "RETURN" Then
            Me.txtamountfooter.Text = Val(Me.txtamountfooter.Text) + Val(Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text))
            Me.txtdisfooter.Text = Val(Me.txtdisfooter.Text) + Val(disamtmid) + Val(Me.txtdisamt.Text)
            Me.txttaxamtfooter.Text = Val(Me.txttaxamtfooter.Text) + Val(taxamtmid)
        End If

        If Me.txtseries.Text = "RETURN" Then
            totalamtreturn = Val(totalamtreturn) + Val(Val(Me.txtsalerate.Text) * Val(Me.txtqty.Text))
            totaldisreturn = Val(totaldisreturn) + Val(disamtmid) + Val(Me.txtdisamt.Text)
            totaltaxreturn = Val(totaltaxreturn) + Val(taxamtmid)
        End If
        ' lblreturn is recomputed on every call as returned amount plus tax minus discount,
        ' rounded to 2 places.
        Me.lblreturn.Text = Math.Round(totalamtreturn + totaltaxreturn - totaldisreturn, 2)


        ' Inclusive: the taxable footer is amount less discount and tax, and the bill adds the tax
        ' and txtaddless back, which comes to amount minus discount plus txtaddless.
        ' txtinclusiveamt shows amount less tax.
        If incusiverate = 1 Then
            taxabelamtfooter = Math.Round(Val(Me.txtamountfooter.Text) - Val(Val(Me.txtdisfooter.Text) + Val(Val(Me.txttaxamtfooter.Text))), 2)

            Me.lblbillamt.Text = Math.Round(taxabelamtfooter + Val(Me.txttaxamtfooter.Text) + Val(Me.txtaddless.Text), 2)

            Me.txtinclusiveamt.Text = Math.Round(Val(Me.txtamountfooter.Text) - Val(Val(Me.txttaxamtfooter.Text)), 2)
        Else
            ' Exclusive: the bill is amount plus tax, minus discount and minus txtaddless.
            ' txtinclusiveamt is just the gross amount.
            Me.lblbillamt.Text = Math.Round(Val(Me.txtamountfooter.Text) + Val(Me.txttaxamtfooter.Text) - Val(Val(Me.txtdisfooter.Text) + Val(Me.txtaddless.Text)), 2)

            Me.txtinclusiveamt.Text = Math.Round(Val(Me.txtamountfooter.Text), 2)

        End If
        ' Net payable is the bill less returns, so a bill of 500 and a return of 120 give 380.
        Me.txtnetamt.Text = Val(Me.lblbillamt.Text) - Val(Me.lblreturn.Text)
        ' The entry fields return to their defaults, with batch and the note set to "-", ready for
        ' the next item.
        Me.txtproductname.Text = ""
        Me.txtbatchno.Text = "-"
        Me.txtmrp.Text = ""
        Me.txtsalerate.Text = ""
        Me.txtqty.Text = ""
        Me.txtfreeqty.Text = 0
        Me.txtdisper.Text = ""
        Me.txtdisamt.Text = ""
        Me.txtamount.Text = 0
        Me.txtcasename.Text = 0
        Me.txttaxper.Text = 0
        DataGridView3.Hide()
        Me.RichTextBox1.Text = "-"
        Me.txtbarcodeno.Text = ""

        Me.lblacualrate.Text = 0
        ' The product name is highlighted and the lookup grids are cleared and hidden, so the next
        ' search starts empty.
        Me.txtproductname.BackColor = Color.Yellow
        Me.DataGridView1.Rows.Clear()
        Me.DataGridView1.Hide()
        ' The item group reappears only when CheckBox4 is ticked, which the DataGridView3 click
        ' handler does.
        If CheckBox4.Checked = True Then
            Me.GroupBox7item.Show()


        End If
        Me.GroupBox4.Hide()
        Me.txtproductname.Select()
        itemcoloursetup()
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick

        ' Ticking CheckBox4 here makes the next middlecal posting show GroupBox7item again.
        CheckBox4.Checked = True


    End Sub
End Class
