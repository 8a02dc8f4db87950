' Recomputes each purchase line's gross, discount, taxable, tax and net amounts in the grid. It
' sums them into the sale footers or into separate return totals, then derives the bill and net
' amounts shown at the foot of the form. Cell validation, committed cell changes, edits to the
' add/less box and line deletion all lead into middleedit, which does nothing unless CheckBox4 is
' checked and uses middleeditrunning to keep from re-entering itself. The grid's key handler moves
' focus between the grid and the entry boxes, loads a deleted line back into those boxes while
' removing its stored detail row and stock, and adds return or series marker rows. Grid columns
' are read by index throughout, so the column order is part of every calculation here.
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Rebuilds every total from scratch on each call by zeroing the footers and return totals
    ''' first, so it can run after any change without counting a line twice.
    ''' </summary>
    Public Sub middleedit()
        ' This runs before the guard, so ckhroundedoff is unchecked on every call, even when
        ' CheckBox4 is unchecked and no totals change.
        ckhroundedoff.Checked = False
        Dim billins As Integer
        ' With CheckBox4 unchecked, the footers and labels keep whatever values they last held.
        If CheckBox4.Checked = True And Not middleeditrunning Then
            middleeditrunning = True
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            lblbillamt.Text = 0
            lblreturn.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0
            ' The footer text boxes act as running sums: each row adds its Val to the box's
            ' current text, so they must start at 0 as set above.
            For billins = 0 To DataGridView1sale.Rows.Count - 1
                ' Rows whose cell 17 is not "RETURN", including empty ones, count toward the sale
                ' footers. Example: rate 100 (cell 3) times qty 2 (cell 4) gives gross 200 in cell
                ' 20. Discount 10% (cell 5) plus 5 (cell 6) gives 25 in cell 9, leaving taxable
                ' 175 in cell 10. Tax 12% (cell 7) gives 21 in cell 11, and the net is 196 in cell
                ' 12.
                If DataGridView1sale.Rows(billins).Cells(17).Value <> "RETURN" Then
                    DataGridView1sale.Rows(billins).Cells(20).Value = Val(DataGridView1sale.Rows(billins).Cells(3).Value) * Val(DataGridView1sale.Rows(billins).Cells(4).Value)
                    DataGridView1sale.Rows(billins).Cells(9).Value = Val(DataGridView1sale.Rows(billins).Cells(20).Value) * Val(DataGridView1sale.Rows(billins).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(billins).Cells(6).Value)
                    DataGridView1sale.Rows(billins).Cells(10).Value = Val(DataGridView1sale.Rows(billins).Cells(20).Value) - Val(DataGridView1sale.Rows(billins).Cells(9).Value)
                    DataGridView1sale.Rows(billins).Cells(11).Value = Val(DataGridView1sale.Rows(billins).Cells(10).Value) * Val(DataGridView1sale.Rows(billins).Cells(7).Value) / 100
                    DataGridView1sale.Rows(billins).Cells(12).Value = Val(DataGridView1sale.Rows(billins).Cells(10).Value) + Val(DataGridView1sale.Rows(billins).Cells(11).Value)
                    txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(billins).Cells(20).Value)
                    txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(billins).Cells(9).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(billins).Cells(11).Value)
                End If
                ' Return rows use the same per-line formulas but add into the return totals
                ' instead of the footers, so they lower txtnetamt rather than the bill amount.
                If DataGridView1sale.Rows(billins).Cells(17).Value = "RETURN" Then
                    DataGridView1sale.Rows(billins).Cells(20).Value = Val(DataGridView1sale.Rows(billins).Cells(3).Value) * Val(DataGridView1sale.Rows(billins).Cells(4).Value)
                    DataGridView1sale.Rows(billins).Cells(9).Value = Val(DataGridView1sale.Rows(billins).Cells(20).Value) * Val(DataGridView1sale.Rows(billins).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(billins).Cells(6).Value)
                    DataGridView1sale.Rows(billins).Cells(10).Value = Val(DataGridView1sale.Rows(billins).Cells(20).Value) - Val(DataGridView1sale.Rows(billins).Cells(9).Value)
                    DataGridView1sale.Rows(billins).Cells(11).Value = Val(DataGridView1sale.Rows(billins).Cells(10).Value) * Val(DataGridView1sale.Rows(billins).Cells(7).Value) / 100
                    DataGridView1sale.Rows(billins).Cells(12).Value = Val(DataGridView1sale.Rows(billins).Cells(10).Value) + Val(DataGridView1sale.Rows(billins).Cells(11).Value)
                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(billins).Cells(20).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(billins).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(billins).Cells(11).Value)
                End If
                ' lblcalculation chooses the figure shown as the line amount in cell 8: "A" gives
                ' gross (cell 20), "T" gives taxable (cell 10) and "N" gives net (cell 12). Any
                ' other value leaves cell 8 as it was. In the example above, "T" shows 175.
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Rows(billins).Cells(8).Value = Val(DataGridView1sale.Rows(billins).Cells(20).Value)
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Rows(billins).Cells(8).Value = Val(DataGridView1sale.Rows(billins).Cells(10).Value)
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Rows(billins).Cells(8).Value = Val(DataGridView1sale.Rows(billins).Cells(12).Value)
                End If
            Next
            ' Returns are netted as amount plus tax minus discount and rounded to three decimals.
            ' For example, a return with gross 50, no discount and tax 6 gives 56.
            netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
            ' The bill amount is amount + tax − discount + add/less + freight − txtdisperamtfoot,
            ' matching the value set by pressing Enter in txtaddless.
            netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text) + Val(txtfrieghtamt.Text) - Val(txtdisperamtfoot.Text), 3)
            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            ' Net payable is the bill amount less returns. With no add/less, freight or footer
            ' discount, 196 − 56 = 140.
            txtnetamt.Text = netamtfinal - netamtreturn
            ' This is reached only after the loop completes; no other path in the method clears
            ' the flag.
            middleeditrunning = False
        End If
    End Sub


    ''' <summary>
    ''' Rejects non-numeric text typed into columns 2 to 7 (MRP, rate, qty, both discounts, tax%)
    ''' while the cell is dirty. Cancelling keeps the cell in edit until the text is corrected.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1sale.CellValidating
        If e.ColumnIndex = 2 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY MRP ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 3 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY SALE RATE ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 4 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY DIS%1 ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 6 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY DIS AMT ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 7 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY TAX% ALLOW NUMBER ONLY")
                End If
            End If
        End If
        ' This runs for every cell checked here, including cancelled ones. The typed text is not
        ' yet committed at this point, so these totals use the cell's previous value, and
        ' CellValueChanged recomputes once the new value lands.
        middleedit()

    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged
        ' Each committed cell change raises this, including the writes middleedit makes itself;
        ' middleeditrunning stops those inner calls from restarting the summing.
        middleedit()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyDown
        ' Tab leaves the grid for the add/less box, End jumps to the save or update button
        ' according to lblupdate, and Escape returns to product entry.
        If e.KeyCode = Keys.Tab Then
            txtaddless.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            If lblupdate.Text = "NEW" Then
                btnsave.Select()
                Exit Sub
            End If
            If lblupdate.Text = "UPDATE" Then
                btnupdate.Select()
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            txtproductname.Select()
            Exit Sub
        End If
        ' Delete acts only when the current row's first cell is selected.
        If DataGridView1sale.Rows.Count > 0 Then
            If DataGridView1sale.CurrentRow.Cells(0).Selected = True Then
                If e.KeyCode = Keys.Delete Then
                    ' In update mode, the userlock row for the logged-in user must hold purdelmed
                    ' 0; any other value stops the delete. If no row matches, the loop does not
                    ' run and the delete goes ahead.
                    If lblupdate.Text = "UPDATE" Then
                        cmd = New OleDb.OleDbCommand("select purdelmed from userlock where username=?", cnt)
                        cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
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
                        ' The line's values are copied back into the entry boxes so it can be
                        ' corrected and entered again after it is removed.
                        txtproductname.Text = DataGridView1sale.CurrentRow.Cells(0).Value
                        txtbatchno.Text = DataGridView1sale.CurrentRow.Cells(1).Value
                        txtmrp.Text = DataGridView1sale.CurrentRow.Cells(2).Value
                        txtpurrate.Text = DataGridView1sale.CurrentRow.Cells(3).Value
                        txtqty.Text = DataGridView1sale.CurrentRow.Cells(4).Value
                        txtdisper.Text = DataGridView1sale.CurrentRow.Cells(5).Value
                        txtdisamt.Text = DataGridView1sale.CurrentRow.Cells(6).Value
                        txttaxper.Text = DataGridView1sale.CurrentRow.Cells(7).Value
                        txtamount.Text = DataGridView1sale.CurrentRow.Cells(8).Value
                        RichTextBox1.Text = DataGridView1sale.CurrentRow.Cells(13).Value
                        txtfreeqty.Text = DataGridView1sale.CurrentRow.Cells(14).Value
                        ' Takes a saved line's quantity plus free (cells 4 and 14) back out of
                        ' stock for its product and batch before the line is removed, as the bill's
                        ' update and delete do for its stored lines. A line not yet saved has ascno
                        ' 0 in cell 22 and brought nothing into stock.
                        If Val(DataGridView1sale.CurrentRow.Cells(22).Value) <> 0 Then
                            ' Because + binds tighter than &, quantity and free are added before
                            ' being put into the SQL text; qty 5 with free 1 gives "totalstock
                            ' -6".
                            cmd = New OleDb.OleDbCommand("update stockentry set totalstock=totalstock -" & Val(DataGridView1sale.CurrentRow.Cells(4).Value) + Val(DataGridView1sale.CurrentRow.Cells(14).Value) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("@productname", DataGridView1sale.CurrentRow.Cells(0).Value & "")
                            cmd.Parameters.AddWithValue("@batchno", DataGridView1sale.CurrentRow.Cells(1).Value & "")
                            cmd.ExecuteNonQuery()
                        End If
                        reader.Close()
                        ' Removes the stored detail row that matches the entry number, product,
                        ' batch and the ascno held in cell 22.
                        cmd = New OleDb.OleDbCommand("delete from purchaseentrydetail where entryno=" & Val(txtentryno.Text) & " and productname=? and batchno=? and ascno=" & Val(DataGridView1sale.CurrentRow.Cells(22).Value) & "", cnt)
                        cmd.Parameters.AddWithValue("@productname", DataGridView1sale.CurrentRow.Cells(0).Value & "")
                        cmd.Parameters.AddWithValue("@batchno", DataGridView1sale.CurrentRow.Cells(1).Value & "")
                        cmd.ExecuteNonQuery()
                        DataGridView1sale.Rows.Remove(DataGridView1sale.CurrentRow)
                        ' Removing the row does not recompute anything by itself, so the totals
                        ' are rebuilt here without the deleted line.
                        middleedit()
                        txtproductname.Select()

                    End If
                End If
            End If
        End If
        ' R adds a placeholder "SALE RETURN" row whose cell 17 is "RETURN", so middleedit sums it
        ' into the return totals. Its rate is 0 and its qty (cell 4) and cell 12 start at "0.01".
        If e.KeyCode = Keys.R Then
            txtseries.Show()
            txtseries.Text = "RETURN"
            DataGridView1sale.Rows.Add("SALE RETURN", "-", 0, 0, "0.01", 0, 0, 0, 0, 0, 0, 0, "0.01", 0, 0, 0, "11/1111", txtseries.Text)
            txtproductname.Select()
        End If
        ' S shows the series box and writes billformatname into it; only when the box is empty is
        ' billformatname first set to "Series".
        If e.KeyCode = Keys.S Then
            txtseries.Show()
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
    End Sub

    Private Sub txtaddless_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddless.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Uses the same formula as middleedit's bill amount but without the three-decimal
            ' rounding, so pressing Enter here can show more decimals than the grid-driven
            ' recalculation does.
            lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) + Val(txtfrieghtamt.Text) - Val(Val(txtdisfooter.Text) + Val(txtdisperamtfoot.Text))
            txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
            txtdisperfoot.Select()
        Else
        End If
    End Sub

    Private Sub txtaddless_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaddless.KeyPress

    End Sub

    Private Sub txtaddless_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged
        ' Each keystroke in add/less recalculates the whole grid whenever CheckBox4 is checked.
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
        ' Enter in ComboBox1 returns focus to product entry, checks CheckBox3 and shows
        ' DataGridView3.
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
