' Checks the item fields typed on the form and appends one line to the sale grid. The line's
' amount columns depend on the mode letter in lblcalculation and on whether the series is RETURN.
' It then adds the line to either the bill footers or the return totals, recomputes the bill and
' net amounts, and clears the inputs for the next item. The product lookup uses the shared cmd,
' reader and cnt fields. Clicking a cell in DataGridView3 ticks CheckBox4, which middlecal later
' reads to decide whether to reshow the item group box.
Imports System.Data.OleDb
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    Public Sub middlecal()
        GroupBox7batchdetails.Hide()

        ' OleDb binds parameters by position to each ? placeholder, so the name given to
        ' AddWithValue is only a label; cnt must already be open.
        cmd = New OleDbCommand("select * from productname where productname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", txtproductname.Text)

        ' The product must exist in the productname table before anything else is checked; the
        ' reader is closed on both paths before the method goes on or returns.
        reader = cmd.ExecuteReader
        If reader.HasRows Then
        Else
            reader.Close()
            MsgBox("<-- Please Select Correct Product Name -->")
            txtproductname.Select()
            Exit Sub
        End If
        reader.Close()

        ' With no rows yet, the footers and return totals start from zero so the running sums
        ' below begin clean.
        If DataGridView1sale.Rows.Count = 0 Then
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            txtnetamt.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0
        End If
        If txtproductname.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtproductname.Select()
            Exit Sub
        End If

        ' Optional fields that are blank are set to "0" so Val and the grid get a number, while a
        ' blank or zero quantity or rate blocks the add instead.
        If txtmrp.Text = "" Then
            txtmrp.Text = "0"
        End If

        If txtqty.Text = "" Or txtqty.Text = "0" Then
            MsgBox("< -- Please Check Qty -->")
            txtqty.Select()
            Exit Sub
        End If

        If txtpurrate.Text = "" Or txtpurrate.Text = "0" Then
            MsgBox("< -- Please Check Sale rate -->")
            txtpurrate.Select()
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

        ' Only an empty or single-space batch is refused; after each add the batch box is reset to
        ' "-", which passes this check.
        If txtbatchno.Text = "" Or txtbatchno.Text = " " Then
            MsgBox("<--- Please Enter Batch No --->")
            txtproductname.Select()
            Exit Sub
        End If



        ' The match is on exact text, so only 0, 5, 12, 18 or 28 pass; "5.0" or "05" turn the box
        ' yellow and stop the add.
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



        ' Worked example: rate 50 and qty 4 give itemamt 200; 10 percent gives disamtmid 20; with
        ' a flat discount of 5 the taxable value is 175; 12 percent tax gives taxamtmid 21.
        itemamt = Val(txtpurrate.Text) * Val(txtqty.Text)
        disamtmid = Val(Val(itemamt) * Val(txtdisper.Text) / 100)
        taxamtmid = Val(Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100


        ' Modes A and N take the amount column from txtamount, and mode T computes it; any other
        ' letter adds no row, yet the totals below are still updated.
        If lblcalculation.Text = "A" Then
            ' For RETURN rows, only the amount, tax and last amount columns get a "-" prefix and
            ' show as negative text; the discount, taxable and line total columns stay positive.
            If txtseries.Text = "RETURN" Then
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), "-" & taxamtmid, Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, "-" & txtamount.Text, cmbgodownbranchname.Text, 0)
            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), taxamtmid, Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, txtamount.Text, cmbgodownbranchname.Text, 0)
            End If
        End If

        ' In mode T the amount column is rate times quantity less both discounts, so the example
        ' above puts 175 there and 196 in the line total, whatever txtamount holds.
        If lblcalculation.Text = "T" Then


            If txtseries.Text = "RETURN" Then
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & (Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text))), disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)), "-" & taxamtmid, Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, "-" & txtamount.Text, cmbgodownbranchname.Text, 0)

            Else

                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)), disamtmid + Val(txtdisamt.Text), Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)), taxamtmid, Val(itemamt) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, txtamount.Text, cmbgodownbranchname.Text, 0)
            End If
        End If


        ' The rows in mode N are built with the same arguments as in mode A.
        If lblcalculation.Text = "N" Then


            If txtseries.Text = "RETURN" Then

                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), "-" & taxamtmid, Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, "-" & txtamount.Text, cmbgodownbranchname.Text, 0)
            Else
                DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtpurrate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), taxamtmid, Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtsaleratepur.Text, txttraderate.Text, txtamount.Text, cmbgodownbranchname.Text, 0)
            End If
        End If
        ' The footers add txtamount in every mode, not the computed itemamt, so in mode T the
        ' footer can differ from the grid's amount column.
        If Not txtseries.Text = "RETURN" Then


            txtamountfooter.Text = Val(txtamountfooter.Text) + Val(txtamount.Text)
            txtdisfooter.Text = Val(txtdisfooter.Text) + Val(disamtmid) + Val(txtdisamt.Text)
            txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(taxamtmid)
        End If
        ' Return lines are summed apart from the footers so they can be subtracted from the bill
        ' as a whole.
        If txtseries.Text = "RETURN" Then
            totalamtreturn = Val(totalamtreturn) + Val(txtamount.Text)
            totaldisreturn = Val(totaldisreturn) + Val(disamtmid) + Val(txtdisamt.Text)
            totaltaxreturn = Val(totaltaxreturn) + Val(taxamtmid)
        End If

        ' Example: return amount 200, tax 21 and discount 25 give a return value of 196.00.
        lblreturn.Text = Math.Round((totalamtreturn + totaltaxreturn) - totaldisreturn, 2)

        ' The bill is the amount footer plus the tax footer, minus the discount footer and
        ' txtaddless together, rounded to two places.
        lblbillamt.Text = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(Val(txtdisfooter.Text) + Val(txtaddless.Text)), 2)

        ' Net is the bill less the returns; for example, a bill of 500 and a return of 196 give
        ' 304.
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)

        ' The inputs are cleared for the next item, and the product box is marked yellow so the
        ' user sees where to type next.
        txtproductname.Text = ""
        txtbatchno.Text = "-"
        txtmrp.Text = ""
        txtpurrate.Text = ""
        txtqty.Text = ""
        txtfreeqty.Text = 0
        txtdisper.Text = ""
        txtdisamt.Text = ""
        txtamount.Text = 0
        txtfreeqty.Text = 0
        txtcasename.Text = 0
        txttaxper.Text = 0
        txtsaleratepur.Text = 0
        txttraderate.Text = 0
        DataGridView3.Hide()
        RichTextBox1.Text = "-"
        txtbarcodeno.Text = ""
        txtproductname.BackColor = Color.Yellow
        DataGridView1purinfo.Rows.Clear()
        DataGridView1purinfo.Hide()
        ' CheckBox4 is ticked by clicking a cell in DataGridView3, and once ticked it makes the
        ' item group box reappear after each add.
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If
        GroupBox4.Hide()

        txtproductname.Select()
        itemcoloursetup()

    End Sub

    ''' <summary>
    ''' A click on any cell ticks CheckBox4, which middlecal reads after adding a line.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick

        CheckBox4.Checked = True
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
End Class
