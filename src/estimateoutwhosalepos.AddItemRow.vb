' Adds one item line to a sale or return bill on this form. middlecal checks the entry fields in a
' fixed order, works out the line's gross, discount and tax from the rate, quantity, discount and
' tax boxes, and appends one row to DataGridView1sale. It then updates the running footers and
' return totals and clears the entry fields for the next item. Form-level values it shares with
' other code are itemamt, disamtmid, taxamtmid, the four return totals, and the negativeqtysetup
' and incusiverate flags. Clicking DataGridView3 sets CheckBox4, which decides whether
' GroupBox7item reopens after a line is added.
Imports System
Imports System.Windows.Forms.ListBox
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.SystemIcons
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel


Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The checks run in this order: product name, batch number, quantity, sale rate, tax rate,
    ''' free quantity, then stock. The first one that fails shows a message, focuses its field and
    ''' adds no row. Quantity and rate are compared as text, so a value such as "0.0" passes the
    ''' zero check.
    ''' </summary>
    Public Sub middlecal()
        txtbatchno.Enabled = True
        ' With an empty grid the footers and return totals start again from zero before this line is added.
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

        If txtproductname.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtproductname.Select()
        ElseIf txtbatchno.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtbatchno.Select()
        Else
            ' A blank MRP becomes "0" so the row stores a number instead of empty text.
            If txtmrp.Text = "" Then txtmrp.Text = "0"
            If txtqty.Text = "" Or txtqty.Text = "0" Then
                MsgBox("< -- Please Check Qty -->")
                txtqty.Select()
            ElseIf txtsalerate.Text = "" Or txtsalerate.Text = "0" Then
                MsgBox("< -- Please Check Sale rate -->")
                txtsalerate.Select()
            Else
                If txtdisper.Text = "" Then txtdisper.Text = "0"
                If txtdisamt.Text = "" Then txtdisamt.Text = "0"
                If txttaxper.Text = "" Then txttaxper.Text = "0"
                ' Only the exact texts 0, 5, 12, 18 and 28 are accepted, so "5.0" is rejected.
                ' Return leaves the whole method before any total changes.
                If txttaxper.Text = "0" Or txttaxper.Text = "5" Or txttaxper.Text = "12" Or txttaxper.Text = "18" Or txttaxper.Text = "28" Then
                Else
                    txttaxper.BackColor = Color.Yellow
                    MsgBox("[  Please Check Tax Rate ]")
                    txttaxper.Select()
                    Return
                End If

                If txtfreeqty.Text = "" Then
                    MsgBox("<-- Please Free Qty Check -->")
                    txtfreeqty.Show()
                    txtfreeqty.Select()
                ElseIf txtfreeqty.Text = "0" And txtqty.Text = "0" Then
                    MsgBox("<-- Please check Item Qty Or Free Qty -->")
                    txtqty.Select()
                Else
                    ' Stock is enforced only when negativeqtysetup is 0. With stock 10, free 2 and
                    ' qty 9, the sum 11 is above 10, so the line is refused and qty is set to 8.
                    If negativeqtysetup = 0 Then
                        If Val(txtqty.Text) + Val(txtfreeqty.Text) > Val(lblstocktotal.Text) Then
                            MsgBox("< Sorry Negative Stock >")
                            ' Puts the quantity back to the available stock less the free quantity
                            ' so the line can be re-entered without going over.
                            txtqty.Text = Val(lblstocktotal.Text) - Val(txtfreeqty.Text)
                            txtqty.Select()
                            Return
                        ElseIf Val(lblstocktotal.Text) < 0 Or Val(txtqty.Text) < 0 Then
                            MsgBox("< Sorry Negative Stock >")
                            txtproductname.Select()
                            Return
                        End If
                    End If


                    ' When incusiverate is 1 the entered rate includes tax. The entered rate is
                    ' kept in lblactualrate and replaced by rate − rate·tax/(100+tax), rounded to
                    ' 2 places; for example, 112 at 12% gives 112 − 12 = 100.
                    If incusiverate = 1 Then
                        lblactualrate.Text = txtsalerate.Text
                        txtsalerate.Text = Math.Round(Val(txtsalerate.Text) - Val(Val(txtsalerate.Text) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                    End If
                    ' For rate 100, qty 2, 10% discount and a flat discount of 5: itemamt is 200,
                    ' disamtmid is 20, and tax at 12% is charged on 200 − 25 = 175, giving 21.
                    itemamt = (Val(txtsalerate.Text) * Val(txtqty.Text))
                    disamtmid = (Val(itemamt) * Val(txtdisper.Text) / 100)
                    taxamtmid = ((Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100)
                    If txtfreeqty.Text = "-" Then txtfreeqty.Text = "0"

                    ' A blank godown is stored on the row as "G1".
                    If cmbgodownbranchname.Text = "" Then cmbgodownbranchname.Text = "G1"

                    ' lblcalculation picks what goes in the ninth (amount) column: "A" uses
                    ' txtamount as typed, "T" uses the taxable amount, and "N" uses the taxable
                    ' amount plus tax. In the example above that is 175 for "T" and 196 for "N".
                    ' The footers below use rate × qty in every mode.
                    If lblcalculation.Text = "A" Then
                        If txtseries.Text = "RETURN" Then
                            ' For RETURN lines the amount, tax and gross columns are built by
                            ' joining "-" onto the number, so those cells hold text such as
                            ' "-200". The discount, taxable and net columns stay positive.
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, ("-" & txtamount.Text), (disamtmid + Val(txtdisamt.Text)), (Val(txtamount.Text) - (disamtmid + Val(txtdisamt.Text))), ("-" & taxamtmid), (Val(txtamount.Text) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & txtamount.Text, lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        Else
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, (disamtmid + Val(txtdisamt.Text)), (Val(txtamount.Text) - (disamtmid + Val(txtdisamt.Text))), taxamtmid, (Val(txtamount.Text) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, txtamount.Text, lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        End If
                    ElseIf lblcalculation.Text = "T" Then
                        If txtseries.Text = "RETURN" Then
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), (disamtmid + Val(txtdisamt.Text)), (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), "-" & taxamtmid, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & Val(txtsalerate.Text) * Val(txtqty.Text), lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        Else
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), (disamtmid + Val(txtdisamt.Text)), (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), taxamtmid, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        End If
                    ElseIf lblcalculation.Text = "N" Then
                        If txtseries.Text = "RETURN" Then
                            ' Because & binds more loosely than +, the tax is added before the "-"
                            ' is joined, so the cell reads "-196" and not "-175" followed by 21.
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, "-" & (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, (disamtmid + Val(txtdisamt.Text)), (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), "-" & taxamtmid, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, "-" & Val(txtsalerate.Text) * Val(txtqty.Text), lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        Else
                            DataGridView1sale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, (disamtmid + Val(txtdisamt.Text)), (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))), taxamtmid, (Val(itemamt) - (disamtmid + Val(txtdisamt.Text))) + taxamtmid, RichTextBox1.Text, txtfreeqty.Text, "0", "0", txtseries.Text, Val(txtsalerate.Text) * Val(txtqty.Text), lblactualrate.Text, cmbgodownbranchname.Text, 0)
                        End If
                    End If


                    ' Ordinary lines add to the footers. RETURN lines go only into the separate
                    ' return totals, so the two sets never mix.
                    If txtseries.Text <> "RETURN" Then
                        txtamountfooter.Text = Val(txtamountfooter.Text) + (Val(txtsalerate.Text) * Val(txtqty.Text))
                        txtdisfooter.Text = Val(txtdisfooter.Text) + disamtmid + Val(txtdisamt.Text)
                        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + taxamtmid

                    End If
                    If txtseries.Text = "RETURN" Then
                        totalamtreturn += Val(txtsalerate.Text) * Val(txtqty.Text)
                        totaldisreturn += Val(disamtmid) + Val(txtdisamt.Text)
                        totaltaxreturn += Val(taxamtmid)
                    End If
                    ' Returns count as gross + tax − discount. The bill counts as gross + tax −
                    ' (discount + add/less), and the net amount is bill minus returns. Sale
                    ' footers of 200, 25 and 21 give a bill of 196; a 100 return with 12 tax gives
                    ' 112, so the net is 84.
                    lblreturn.Text = Math.Round((totalamtreturn + totaltaxreturn) - totaldisreturn, 2)
                    lblbillamt.Text = Math.Round((Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text)) - (Val(txtdisfooter.Text) + Val(txtaddless.Text)), 2)
                    txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)

                    ' The batch box is reset to "-" rather than blank, so the next line passes the
                    ' batch check unless it is changed.
                    txtproductname.Text = ""
                    txtbatchno.Text = "-"
                    txtmrp.Text = ""
                    txtsalerate.Text = ""
                    txtqty.Text = ""
                    txtfreeqty.Text = 0
                    txtdisper.Text = ""
                    txtdisamt.Text = ""
                    txtamount.Text = 0
                    txtfreeqty.Text = 0
                    txtcasename.Text = 0
                    txttaxper.Text = 0
                    DataGridView3.Hide()
                    RichTextBox1.Text = "-"
                    txtbarcodeno.Text = ""

                    lblactualrate.Text = 0

                    txtproductname.BackColor = Color.Yellow
                    ' The lookup grid is cleared and hidden. GroupBox7item reopens only if
                    ' CheckBox4 is ticked.
                    DataGridView1.Rows.Clear()
                    DataGridView1.Hide()
                    If CheckBox4.Checked = True Then GroupBox7item.Show()
                    GroupBox4.Hide()
                    txtproductname.Select()
                    itemcoloursetup()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Any cell click ticks CheckBox4, so GroupBox7item is shown again after the next line is
    ''' added.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        CheckBox4.Checked = True
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

End Class
