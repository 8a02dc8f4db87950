' Adds the item typed into the entry fields as a new row of DataGridView1sale and keeps the bill
' totals in step. middlecal checks the entry fields, stopping with a message and focus on the
' first bad one, then works out amount, discount and tax. It writes the row in a layout chosen by
' lblcalculation and by whether the series is RETURN, and adds the figures to either the footer
' boxes or the return totals. The bill and net amounts are then recomputed from both sets, and the
' entry fields are cleared for the next item. A click on DataGridView3 checks CheckBox4, which
' makes middlecal show GroupBox7item again after the next add.
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A row is added only if a product, a batch, a non-zero quantity and a non-zero sale rate are
    ''' already entered; otherwise the method returns without adding one. Blank MRP, discount and
    ''' tax fields are filled with 0, so Val reads them as numbers.
    ''' </summary>
    Sub middlecal()
        ' With no rows in the grid, the footers and return totals restart from zero before this
        ' line is added.
        If (DataGridView1sale.Rows.Count = 0) Then
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            txtnetamt.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0
        End If
        If (txtproductname.Text = "") Then
            MsgBox("< -- Please Check Batch No -->")
            txtproductname.Select()
            Exit Sub
        End If
        If (txtbatchno.Text = "") Then
            MsgBox("< -- Please Check Batch No -->")
            txtbatchno.Select()
            Exit Sub
        End If
        If txtmrp.Text = "" Then
            txtmrp.Text = "0"
        End If
        If txtqty.Text = "" Or txtqty.Text = "0" Then
            MsgBox("< -- Please Check Qty -->")
            txtqty.Select()
            Exit Sub
        End If
        If txtsalerate.Text = "" Or txtsalerate.Text = "0" Then
            MsgBox("< -- Please Check Sale rate -->")
            txtsalerate.Select()

            Exit Sub
        End If
        If txtdisper.Text = "" Then
            txtdisper.Text = "0"
        End If
        If txtdisamt.Text = "" Then
            txtdisamt.Text = "0"
        End If
        If txttaxper.Text = "" Then
            txttaxper.Text = "0"
        End If
        If cmbgodownbranchname.Text = "" Then
            cmbgodownbranchname.Text = "G1"
        End If
        ' Only the exact texts 0, 5, 12, 18 and 28 pass. A value such as 18.00 is refused, and the
        ' field keeps its yellow background.
        If txttaxper.Text = "0" Or txttaxper.Text = "5" Or txttaxper.Text = "12" Or txttaxper.Text = "18" Or txttaxper.Text = "28" Then
        Else
            txttaxper.BackColor = Color.Yellow
            MsgBox("[  Please Check Tax Rate ]")
            txttaxper.Select()
            Exit Sub
        End If
        ' An empty free quantity is refused rather than defaulted. After each add it is reset to
        ' 0, so the next item passes here.
        If txtfreeqty.Text = "" Then
            MsgBox("<-- Please Free Qty Check -->")
            txtfreeqty.Show()
            txtfreeqty.Select()
            Exit Sub
        End If
        If (txtfreeqty.Text = "0") And txtqty.Text = "0" Then
            MsgBox("<-- Please check Item Qty Or Free Qty -->")
            txtqty.Select()
            Exit Sub
        End If
        ' When negativeqtysetup is anything but 0, both stock checks are skipped and a sale may
        ' exceed lblstocktotal.
        If negativeqtysetup = 0 Then
            ' Free quantity also draws on stock. Example: stock 10, qty 8 and free 3 make 11,
            ' which is refused, and qty is set to 7.
            If Val(Val(txtqty.Text) + Val(txtfreeqty.Text)) > Val(lblstocktotal.Text) Then
                MsgBox("< Sorry Negative Stock >")
                txtqty.Text = Val(lblstocktotal.Text) - Val(txtfreeqty.Text)
                txtqty.Select()
                Exit Sub
            End If
            ' Also refuses when the stock label itself is already below zero, or when a negative
            ' quantity was typed.
            If Val(lblstocktotal.Text) < 0 Or Val(txtqty.Text) < 0 Then
                MsgBox("< Sorry Negative Stock >")
                txtproductname.Select()
                Exit Sub
            End If
        End If
        ' Tax is charged after both discounts. Example: rate 100 and qty 2 give itemamt 200, and
        ' 10% gives disamtmid 20. A flat discount of 5 leaves a taxable value of 175, so at 18%
        ' taxamtmid is 31.5.
        itemamt = Val(txtsalerate.Text) * Val(txtqty.Text)
        disamtmid = Val(Val(itemamt) * Val(txtdisper.Text) / 100)
        taxamtmid = Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100
        ' A dash in free qty becomes 0 before the row is written.
        If txtfreeqty.Text = "-" Then
            txtfreeqty.Text = "0"
        End If
        ' Rows share one column order: product, batch, MRP, rate, qty, disc %, flat disc, tax %,
        ' line amount, total discount, taxable value, tax, taxable plus tax, remark, free qty, two
        ' zero columns, series, gross, godown, actual rate and a final 0. Method A builds the line
        ' amount, taxable value and gross from txtamount as entered, not from rate times qty. For
        ' the example above, T puts 175 in the line amount and N puts 206.5.
        If lblcalculation.Text = "A" Then
            ' CALCUALE METHORD "A"
            If txtseries.Text = "RETURN" Then       'RETURN BILL
                ' On a return, the line amount, tax and gross are stored as text with a leading
                ' minus sign, while discount, taxable value and net stay positive.
                If lblacualrate.Text = "" Then      'IF AUTO RATE TEXT EMPTY  ||ACTUAL RATE||
                    lblacualrate.Text = 0
                End If
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), "-" & taxamtmid, Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & txtamount.Text, cmbgodownbranchname.Text, lblacualrate.Text, 0)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))), taxamtmid, Val(txtamount.Text) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtamount.Text, cmbgodownbranchname.Text, lblacualrate.Text, 0)
            End If

        End If
        If lblcalculation.Text = "T" Then
            ' CALCUALE METHORD "T"
            If txtseries.Text = "RETURN" Then       'RETURN BILL
                If lblacualrate.Text = "" Then      'IF AUTO RATE TEXT EMPTY  ||ACTUAL RATE||
                    lblacualrate.Text = 0
                End If
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & (Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text)))), disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))), "-" & taxamtmid, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & (Val(txtsalerate.Text) * Val(txtqty.Text)), cmbgodownbranchname.Text, lblacualrate.Text, 0)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))), disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))), taxamtmid, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text, 0)
            End If

        End If
        If lblcalculation.Text = "N" Then
            ' CALCUALE METHORD "N"
            If txtseries.Text = "RETURN" Then       'RETURN BILL
                If lblacualrate.Text = "" Then      'IF AUTO RATE TEXT EMPTY  ||ACTUAL RATE||
                    lblacualrate.Text = 0
                End If
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & (Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid), disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))), "-" & taxamtmid, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & (Val(txtsalerate.Text) * Val(txtqty.Text)), cmbgodownbranchname.Text, lblacualrate.Text, 0)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))), taxamtmid, Val(itemamt) - Val((disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text, 0)
            End If
        End If
        ' Sales add gross, discount and tax to the footer boxes, while returns add to the
        ' form-level return totals. The two sets are kept apart and are cleared together only when
        ' the grid is empty at the start of a call. With the example, the footers grow by 200, 25
        ' and 31.5.
        If txtseries.Text <> "RETURN" Then
            txtamountfooter.Text = Val(txtamountfooter.Text) + Val(Val(txtsalerate.Text) * Val(txtqty.Text))
            txtdisfooter.Text = Val(txtdisfooter.Text) + Val(disamtmid) + Val(txtdisamt.Text)
            txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(taxamtmid)
        End If
        If txtseries.Text = "RETURN" Then
            totalamtreturn = Val(totalamtreturn) + Val(Val(txtsalerate.Text) * Val(txtqty.Text))
            totaldisreturn = Val(totaldisreturn) + Val(disamtmid) + Val(txtdisamt.Text)
            totaltaxreturn = Val(totaltaxreturn) + Val(taxamtmid)
        End If
        ' The return total is gross plus tax less discount, rounded to two places; the example
        ' entered as a return gives 206.5.
        lblreturn.Text = Math.Round((totalamtreturn + totaltaxreturn) - totaldisreturn, 2)

        ' The bill amount comes from the footers and also takes off txtaddless. The example sale
        ' with add/less 0 gives 206.5, and the net amount is that figure less the return total.
        lblbillamt.Text = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(Val(txtdisfooter.Text) + Val(txtaddless.Text)), 2)
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)

        ' Entry fields are reset for the next item. Batch and remark go back to a single dash, and
        ' free qty, tax and actual rate go back to 0.
        txtproductname.Text = ""
        txtbatchno.Text = "-"
        txtmrp.Text = ""
        txtsalerate.Text = ""
        txtqty.Text = ""
        txtfreeqty.Text = 0
        txtdisper.Text = ""
        txtdisamt.Text = ""
        txtamount.Text = 0
        txtcasename.Text = 0
        txttaxper.Text = 0
        DataGridView3.Hide()
        RichTextBox1.Text = "-"
        txtbarcodeno.Text = ""
        lblacualrate.Text = 0
        txtproductname.BackColor = Color.Yellow
        DataGridView1.Rows.Clear()
        DataGridView1.Hide()
        ' GroupBox7item is shown again only if CheckBox4 is checked, which a click on
        ' DataGridView3 sets.
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If

        GroupBox4.Hide()
        txtproductname.Select()
        itemcoloursetup()
    End Sub

    ''' <summary>
    ''' The check stays set here, so every later add in middlecal reopens GroupBox7item until
    ''' CheckBox4 is cleared.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        CheckBox4.Checked = True

    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub


End Class
