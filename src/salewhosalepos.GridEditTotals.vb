' Recalculates the wholesale sale grid and its bill totals, checks that edited price, quantity,
' discount and tax cells are numeric, and handles keyboard actions on the grid such as removing a
' line item or adding a return row. middleedit is the common recalculation path: cell validation,
' cell value changes, the add/less box and item deletion all call it. It rewrites each row's
' derived columns, then sums them into the footer boxes and bill labels. Sale rows and rows marked
' RETURN in column 17 are summed apart, and the net amount is the sale total less the return
' total. Deleting a row also restores stock and removes the saved detail record through the form's
' shared OleDb connection.
Imports System.Data.OleDb
Imports System.Threading

Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Rebuilds every row's gross (18), discount (9), taxable (10), tax (11), net (12) and shown
    ''' amount (8) from rate (3), quantity (4), discount percent (5), discount amount (6) and tax
    ''' percent (7), then sums sale and return rows separately.
    ''' </summary>
    Public Sub middleedit()
        ' The round-off box is cleared on every call, even when CheckBox4 is off and nothing below
        ' runs.
        ckhroundedoff.Checked = False
        'total calculation
        If CheckBox4.Checked = True And Not middleeditrunning Then
            middleeditrunning = True
            ' The footers are zeroed because the loop adds each row into them; without this, every
            ' recalculation would double the totals.
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            lblbillamt.Text = 0
            lblreturn.Text = 0
            txtinclusiveamt.Text = 0
            ' The return totals are cleared so the RETURN rows below are summed afresh on each
            ' pass.
            totalamtreturn = Nothing
            totaldisreturn = Nothing
            totaltaxreturn = Nothing
            netamtreturn = Nothing
            For i = 0 To DataGridView1sale.Rows.Count - 1
                If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then
                    ' In inclusive mode the rate already contains tax, so tax is taken out of the
                    ' amount after discount rather than added on top.
                    If incusiverate = 1 Then
                        DataGridView1sale.Rows(i).Cells(18).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value), 2)
                        DataGridView1sale.Rows(i).Cells(9).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value), 2)
                        DataGridView1sale.Rows(i).Cells(8).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value), 2)
                        ' Tax is backed out of the inclusive amount as amount × tax% / (100 +
                        ' tax%). For rate 118, qty 1, no discount and 18% tax: gross 118, tax 118
                        ' × 18 / 118 = 18, taxable 100, net 118.
                        DataGridView1sale.Rows(i).Cells(11).Value = Math.Round((Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / Val(100 + Val(DataGridView1sale.Rows(i).Cells(7).Value))), 2)
                        DataGridView1sale.Rows(i).Cells(10).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(11).Value), 2)
                        DataGridView1sale.Rows(i).Cells(12).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value), 2)
                        txtamountfooter.Text = Math.Round(Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value), 2)
                        txtdisfooter.Text = Math.Round(Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value), 2)
                        txttaxamtfooter.Text = Math.Round(Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value), 2)
                        ' Running gross less running tax, so after the example row it reads 118 −
                        ' 18 = 100.
                        txtinclusiveamt.Text = Math.Round(Val(txtamountfooter.Text) - Val(Val(txttaxamtfooter.Text)), 2)
                    Else
                        ' In exclusive mode tax is added to the discounted amount and no per-row
                        ' rounding is applied. For rate 100, qty 2, 10% discount and 5% tax: gross
                        ' 200, discount 20, taxable 180, tax 9, net 189.
                        DataGridView1sale.Rows(i).Cells(18).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                        DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                        DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                        DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                        DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)

                        txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                        txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                        ' Here the inclusive box simply equals the rounded gross total.
                        txtinclusiveamt.Text = Math.Round(Val(txtamountfooter.Text), 2)
                    End If


                End If
                ' Return rows always use the exclusive formula, whatever incusiverate is. They
                ' feed only the return totals, never the footers.
                If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then
                    DataGridView1sale.Rows(i).Cells(18).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                    DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                    DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                    DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)

                    ' The return amount is summed from the gross in column 18. Discount and tax
                    ' come from the columns just recomputed.
                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                End If
                ' lblcalculation decides what column 8 shows, for sale and return rows alike. "A"
                ' shows the gross, "N" the net, and "T" the taxable amount. In inclusive mode "T"
                ' leaves the gross-less-discount value set above.
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value)
                End If
                If lblcalculation.Text = "T" Then
                    If incusiverate = 1 Then
                    Else
                        DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value)
                    End If
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(12).Value)
                End If
            Next

            ' Since the inclusive box holds gross less tax, adding the tax back gives gross −
            ' discount + add/less. For the 118 example with no add/less, the bill is 118.
            If incusiverate = 1 Then
                netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
                netamtfinal = Math.Round(Val(txtinclusiveamt.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
                ' The bill and return labels are shown before subtraction, and the net box holds
                ' their difference. For a bill of 189 and returns of 50, net is 139.
                lblreturn.Text = netamtreturn
                lblbillamt.Text = netamtfinal
                txtnetamt.Text = netamtfinal - netamtreturn
            Else
                netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
                ' Exclusive bill is gross + tax − discount + add/less. For the 200/20/9 example
                ' that is 200 + 9 − 20 = 189.
                netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
                lblreturn.Text = netamtreturn
                lblbillamt.Text = netamtfinal
                txtnetamt.Text = netamtfinal - netamtreturn
            End If
            middleeditrunning = False
        End If


        End Sub

    ''' <summary>
    ''' Rejects non-numeric text typed into the MRP, rate, quantity, discount and tax columns (2–7),
    ''' keeping the focus in the cell until corrected.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1sale.CellValidating

        If e.ColumnIndex = 2 Then
            ' Only a cell the user has edited is checked, so moving through untouched cells never
            ' raises the message.
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY MRP ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 3 Then
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY SALE RATE ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 4 Then
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY DIS%1 ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 6 Then
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY DIS AMT ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 7 Then
            If DataGridView1sale.IsCurrentCellDirty Then

                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY TAX% ALLOW NUMBER ONLY")
                End If
            End If
        End If

        ' Totals are recalculated after every validation, including ones that were cancelled.
        middleedit()
    End Sub

    ''' <summary>
    ''' Any cell change, typed or written by code, recalculates. The running flag in middleedit
    ''' stops its own writes from looping back here.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged

        middleedit()
    End Sub

    ''' <summary>
    ''' End jumps to save or update, Tab to the add/less box and Escape back to product entry. Other
    ''' keys can delete the current item or start a return or series row.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyDown

        If e.KeyCode = Keys.End Then
            ' Which button gets focus follows the form's NEW/UPDATE mode. In any other mode, End
            ' falls through to the checks below.
            If lblupdate.Text = "NEW" Then
                btnsave.Select()
                Exit Sub
            ElseIf lblupdate.Text = "UPDATE" Then
                btnupdate.Select()
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Tab Then
            txtaddless.Select()
            btnupdate.Enabled = True
        ElseIf e.KeyCode = Keys.Escape Then
            txtproductname.Select()
            Label112.Hide()
        Else
            If DataGridView1sale.Rows.Count > 0 Then
                ' Deletion needs the first column of the current row to be selected, so Delete
                ' pressed in other columns does nothing here.
                If DataGridView1sale.CurrentRow.Cells(0).Selected = True Then
                    If e.KeyCode = Keys.Delete Then

                        ' When editing a saved bill, the user's saledelmed lock is read first. A
                        ' nonzero value blocks the deletion before any change is made.
                        If lblupdate.Text = "UPDATE" Then
                            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
                            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
                            reader = cmd.ExecuteReader
                            While reader.Read
                                If reader(0) = 0 Then
                                Else
                                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                                    reader.Close()
                                    Exit Sub
                                End If
                            End While
                            reader.Close()
                        End If
                        If MsgBox("DO YOU WANT TO THIS ITEM DELETE / UPDATE : " & DataGridView1sale.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            reader.Close()
                            ' The row's values are copied back into the entry boxes, so a deleted
                            ' item can be corrected and added again.
                            txtproductname.Text = DataGridView1sale.CurrentRow.Cells(0).Value
                            txtbatchno.Text = DataGridView1sale.CurrentRow.Cells(1).Value
                            txtmrp.Text = DataGridView1sale.CurrentRow.Cells(2).Value
                            txtsalerate.Text = DataGridView1sale.CurrentRow.Cells(3).Value
                            txtqty.Text = DataGridView1sale.CurrentRow.Cells(4).Value
                            txtdisper.Text = DataGridView1sale.CurrentRow.Cells(5).Value
                            txtdisamt.Text = DataGridView1sale.CurrentRow.Cells(6).Value
                            txttaxper.Text = DataGridView1sale.CurrentRow.Cells(7).Value
                            txtamount.Text = DataGridView1sale.CurrentRow.Cells(8).Value
                            RichTextBox1.Text = DataGridView1sale.CurrentRow.Cells(13).Value
                            txtfreeqty.Text = DataGridView1sale.CurrentRow.Cells(14).Value

                            ' The row's quantity is put back into stock for the matching product
                            ' name and batch number.
                            cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(DataGridView1sale.CurrentRow.Cells(4).Value) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                            cmd.ExecuteNonQuery()
                            reader.Close()
                            ' The saved detail line is matched by entry number, product name and
                            ' the row's column 21 value.
                            cmd = New OleDbCommand("delete from salewhosaledetail where entryno=? and productname=? and ascno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                            cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.CurrentRow.Cells(21).Value))
                            cmd.ExecuteNonQuery()

                            ' The row is removed before middleedit, so the new totals leave it
                            ' out.
                            DataGridView1sale.Rows.Remove(DataGridView1sale.CurrentRow)
                            middleedit()
                            txtproductname.Select()

                        End If
                    End If
                End If
            End If
            ' R adds a placeholder return row and switches the series box to RETURN.
            If e.KeyCode = Keys.R Then
                txtseries.Show()
                txtseries.Text = "RETURN"
                ' Column 17 takes the series text "RETURN", which makes middleedit sum this row
                ' into the return totals instead of the sale footers.
                DataGridView1sale.Rows.Add("SALE RETURN", "-", 0, 0, "0.01", 0, 0, 0, 0, 0, 0, 0, "0.01", 0, 0, 0, "11/1111", txtseries.Text, cmbgodownbranchname.Text, 0, 0, 0)
                txtproductname.Select()
            End If
            If e.KeyCode = Keys.S Then
                txtseries.Show()
                ' An empty series box falls back to "Series" before the bill format name is shown.
                If txtseries.Text = "" Then
                    billformatname = "Series"
                End If
                txtseries.Text = billformatname
                If chkbarcodebill.Checked = True Then
                    txtproductname.Select()
                Else
                    txtproductname.Select()
                End If
            End If


        End If

    End Sub

    Private Sub txtaddless_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddless.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisperamtfoot.Select()
            ' This bill amount also adds freight and the footer discount-percent amount, which
            ' middleedit leaves out. The next middleedit call replaces it with its own formula.
            lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) + Val(txtfrieghtamt.Text) - Val(Val(txtdisfooter.Text) + Val(txtdisperamtfoot.Text))
            txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        Else

        End If

    End Sub

    Private Sub txtaddless_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaddless.KeyPress

    End Sub

    ''' <summary>
    ''' Each keystroke in add/less recalculates all totals through middleedit.
    ''' </summary>
    Private Sub txtaddless_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged
        middleedit()
    End Sub

    Private Sub txtcashadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcashadv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtonlineadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtonlineadv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Enter moves to product entry, ticks CheckBox3 and shows DataGridView3.
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
            CheckBox3.Checked = True
            DataGridView3.Show()
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub
End Class
