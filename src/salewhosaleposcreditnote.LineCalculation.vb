' Validates the item typed into the entry controls, works out its discount, taxable value and tax,
' and appends it as a row of DataGridView1sale. Lines whose series is RETURN go into the grid with
' negative amount and tax text and are totalled in the form-level return variables, while other
' lines are added to the footer text boxes. The bill amount less the return total gives the net
' amount. After each added line the entry controls are reset for the next item. Clicking a cell of
' DataGridView3 ticks CheckBox4, which makes middlecal show GroupBox7item after later lines are
' added.
Imports System.Data.SqlClient
Imports System.String
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Sub middlecal()
        ' An empty grid means a fresh bill, so the footers and return totals start at zero
        ' before this line is added.
        If DataGridView1sale.Rows.Count = 0 Then
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            txtnetamt.Text = 0
            totalamtreturn = Nothing
            totaldisreturn = Nothing
            totaltaxreturn = Nothing
            netamtreturn = Nothing
        End If
        ' Each rejecting check shows a message, puts focus back on a box and leaves before
        ' anything is added to the grid or the totals. Blank MRP, discount and tax boxes are
        ' instead filled with "0" so the later Val calls read numbers.
        If txtproductname.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtproductname.Select()
            Exit Sub
        End If

        If txtbatchno.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtbatchno.Select()
            Exit Sub
        End If

        If txtmrp.Text = "" Then
            txtmrp.Text = "0"
        End If

        ' The comparison is on the raw text, so "0" is rejected but "00" or "0.0" pass here.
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
            ' A blank godown or branch is stored as G1 in the row.
            cmbgodownbranchname.Text = "G1"
        End If


        ' Only the exact texts 0, 5, 12, 18 and 28 are accepted; a value such as "5.0" or "12 "
        ' fails and the box is painted yellow.
        If txttaxper.Text = "0" Or txttaxper.Text = "5" Or txttaxper.Text = "12" Or txttaxper.Text = "18" Or txttaxper.Text = "28" Then

        Else
            txttaxper.BackColor = Color.Yellow
            MsgBox("[  Please Check Tax Rate ]")
            txttaxper.Select()
            Exit Sub
        End If

        If txtfreeqty.Text = "" Then
            MsgBox("<-- Please Free Qty Check -->")
            txtfreeqty.Show()
            txtfreeqty.Select()
            Exit Sub
        End If

        If txtfreeqty.Text = "0" And txtqty.Text = "0" Then
            MsgBox("<-- Please check Item Qty Or Free Qty -->")
            txtqty.Select()
            Exit Sub
        End If

        Dim stockqty As Boolean
        stockqty = False

        ' Stock checks run only when negativeqtysetup is 0; any other value lets the line through
        ' whatever the stock.
        If negativeqtysetup = 0 Then
            ' Charged and free quantity together must fit in the stock shown. On failure qty is
            ' set to the stock total less the free quantity and the line must be entered again.
            stockqty = Val((Val(txtqty.Text) + Val(txtfreeqty.Text))) > Val(lblstocktotal.Text)
            If stockqty Then

                MsgBox("< Sorry Negative Stock >")

                ' Example: stock 10, free 3 and qty 8 gives 11 > 10, so qty becomes 7.
                txtqty.Text = Val(lblstocktotal.Text) - Val(txtfreeqty.Text)

                txtqty.Select()

                Exit Sub

            End If

            Dim stockalert As Boolean
            stockalert = False

            ' This also rejects the line when the shown stock is already below zero or the typed
            ' qty is negative, even if the sum fitted.
            stockalert = Val(lblstocktotal.Text) < 0 Or Val(txtqty.Text) < 0

            If stockalert Then

                MsgBox("< Sorry Negative Stock >")

                txtproductname.Select()

                Exit Sub

            End If

        End If

        ' Worked example: rate 100 and qty 2 give itemamt 200; 10 percent gives disamtmid 20; with
        ' a flat discount of 5 the taxable value is 175, and 12 percent tax gives taxamtmid 21.
        ' Free quantity never enters these amounts.
        itemamt = Val(txtsalerate.Text) * Val(txtqty.Text)

        disamtmid = Val(Val(itemamt) * Val(txtdisper.Text) / 100)

        ' Tax is charged on the value left after both the percentage and the flat discount.
        taxamtmid = Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100

        ' A "-" in free qty passes the empty check above and is stored in the row as 0.
        If txtfreeqty.Text = "-" Then
            txtfreeqty.Text = "0"
        End If

        ' lblcalculation picks the ninth (amount) column: "A" uses txtamount as typed, also for
        ' the taxable and total columns; "T" stores the taxable value; "N" stores taxable value
        ' plus tax. With the example, T stores 175 and N stores 196.
        If lblcalculation.Text = "A" Then
            If txtseries.Text = "RETURN" Then
                ' For RETURN lines a minus sign is joined as text onto the amount, tax and gross
                ' columns; the discount, taxable and total columns stay positive.
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & txtamount.Text, (disamtmid + Val(txtdisamt.Text)), ((Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)))), "-" & taxamtmid, ((Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid)), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & txtamount.Text, cmbgodownbranchname.Text, lblacualrate.Text)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, (disamtmid + Val(txtdisamt.Text)), ((Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)))), (taxamtmid), ((Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid)), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtamount.Text, cmbgodownbranchname.Text, lblacualrate.Text)

            End If

        End If

        If lblcalculation.Text = "T" Then

            If txtseries.Text = "RETURN" Then
                ' In VB, & binds looser than + and -, so the whole amount is computed before "-"
                ' is prefixed, giving "-175" in the example.
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)), (disamtmid + Val(txtdisamt.Text)), ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)))), "-" & taxamtmid, ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid)), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, (Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))), (disamtmid + Val(txtdisamt.Text)), ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)))), (taxamtmid), ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid)), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text)

            End If


        End If


        If lblcalculation.Text = "N" Then

            If txtseries.Text = "RETURN" Then
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, (disamtmid + Val(txtdisamt.Text)), ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)))), "-" & taxamtmid, (Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text)

            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, (disamtmid + Val(txtdisamt.Text)), ((Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)))), (taxamtmid), (Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) + (taxamtmid), RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), cmbgodownbranchname.Text, lblacualrate.Text)

            End If
        End If

        ' Footers and return totals always take rate times qty as the gross, whatever column
        ' values the lblcalculation mode put in the row.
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

        ' Return total is gross plus tax less discount over RETURN lines, rounded to 2 places; the
        ' example line as a return gives 200 + 21 - 25 = 196.
        lblreturn.Text = Math.Round(((totalamtreturn + totaltaxreturn) - totaldisreturn), 2)

        ' With the example as a sale line and txtaddless 0 the bill is 200 + 21 - (25 + 0) = 196;
        ' the net amount below is this less lblreturn.
        lblbillamt.Text = Math.Round(((Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text)) - Val(Val(txtdisfooter.Text) + Val(txtaddless.Text))), 2)

        txtnetamt.Text = (Val(lblbillamt.Text) - Val(lblreturn.Text))

        txtproductname.Text = ""
        ' Batch is reset to "-" rather than empty, so the empty-batch check passes for the next
        ' item unless the user clears it; free qty and tax reset to 0 pass their checks the same
        ' way.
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

        ' The lookup grid is emptied and hidden; GroupBox7item comes back only while CheckBox4 is
        ' ticked.
        DataGridView1.Rows.Clear()
        DataGridView1.Hide()
        If CheckBox4.Checked Then
            GroupBox7item.Show()
        End If
        GroupBox4.Hide()


        txtproductname.Select()
        ''colour change
        Call itemcoloursetup()
    End Sub

    Private Sub DataGridView3_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick

        ' Ticking CheckBox4 makes middlecal show GroupBox7item after each later line while the box
        ' stays ticked.
        CheckBox4.Checked = True

    End Sub

    Private Sub DataGridView3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub


End Class
