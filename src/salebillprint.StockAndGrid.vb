' Keeps product stock in step with a sale invoice and runs the sale-entry grid and footer fields
' of the billing form. stockupdate and stockdelete first add back the quantities stored in salepos
' for the invoice in txtinvno, and stockupdate then subtracts the quantities now in the grid, so
' both must run before salepos is changed for that invoice. Grid edits call salemiddlecal.
' Deleting a grid row removes its salepos record and takes its amounts out of the footer totals.
' The batch-details grid fills the rate, batch and stock fields, stripping tax from the rate as
' set in the tax table. Commands share the class members cmd, reader and cnt, and each handler
' closes reader once it has read it.
#Region "Imports"

Imports System.Drawing.Printing
Imports System.Data.OleDb

#End Region

Partial Public Class salebillprint
    Inherits Form

    ''' <summary>
    ''' Reverses the saved invoice and then applies the edited one. If salepos holds quantity 5 for
    ''' a product and batch and the grid now holds 3, stock goes +5 then -3, a net rise of 2.
    ''' </summary>
    Sub stockupdate()
        Dim con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\sale1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        con.Open()
        ' Reads on cnt, while the updates in the loop run on the separate connection con, because
        ' this reader stays open until the loop ends.
        cmd = New OleDbCommand("select * from salepos where invno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtinvno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            cmd = New OleDbCommand("update productstock set stock=stock + ? where procode=? and batch=?", con)
            ' Column 2 of salepos is the quantity, column 6 is matched against procode, and column
            ' 12 is matched against batch as text. Val turns an empty or non-numeric value into 0.
            cmd.Parameters.AddWithValue("?", Val(reader.Item(2)))
            cmd.Parameters.AddWithValue("?", Val(reader.Item(6)))
            cmd.Parameters.AddWithValue("?", Convert.ToString(reader.Item(12)))
            cmd.ExecuteNonQuery()
        End While
        reader.Close()
        con.Close()

        ' Grid cells 2, 6 and 12 carry the same quantity, product code and batch as the salepos
        ' columns above. Each grid row takes its quantity off the matching productstock row.
        For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
            cmd = New OleDbCommand("update productstock set stock=stock - ? where procode=? and batch=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(12).Value))
            cmd.ExecuteNonQuery()
        Next

    End Sub
    ''' <summary>
    ''' Only the add-back half of stockupdate: every salepos line of the invoice returns its
    ''' quantity to stock, and nothing is subtracted.
    ''' </summary>
    Sub stockdelete()
        Dim con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\sale1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        con.Open()
        cmd = New OleDbCommand("select * from salepos where invno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtinvno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            cmd = New OleDbCommand("update productstock set stock=stock + ? where procode=? and batch=?", con)
            cmd.Parameters.AddWithValue("?", Val(reader.Item(2)))
            cmd.Parameters.AddWithValue("?", Val(reader.Item(6)))
            cmd.Parameters.AddWithValue("?", Convert.ToString(reader.Item(12)))
            cmd.ExecuteNonQuery()
        End While
        reader.Close()
        con.Close()
    End Sub

    Private Sub TextBox3_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttaxamt.TextChanged

    End Sub

    ''' <summary>
    ''' Enter runs middilecal, hides the batch list, resets txtkeypresson to 0 and moves focus back
    ''' to product entry for the next item.
    ''' </summary>
    Private Sub cmbtaxper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtaxper.KeyDown

        If e.KeyCode = Keys.Enter Then
            middilecal()
            DataGridView1batchdetails.Hide()
            txtkeypresson.Text = 0
            cmbproductname.Select()
        Else

        End If
    End Sub

    Private Sub cmbtaxper_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtaxper.KeyUp

    End Sub

    ''' <summary>
    ''' Looks up the chosen tax by name and copies column 6 of its row into txttaxper. If no row
    ''' matches, txttaxper keeps its old value.
    ''' </summary>
    Private Sub cmbtaxper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtaxper.SelectedIndexChanged
        Try
            cmd = New OleDbCommand("select * from tax where taxname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtaxper.Text)
            reader = cmd.ExecuteReader
            reader.Read()

            If reader.HasRows Then
                txttaxper.Text = reader.Item(6)
            End If
            reader.Close()

        Catch ex As Exception
            ' Closes the shared reader on failure as well, so a later command on cnt does not meet
            ' a reader left open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus along the party fields: txtpartydetals, then txtaddress1, then txtmob1.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpartydetals.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Validated, Validating and ValueChanged all call salemiddlecal, so the line figures are
    ''' recomputed after every edit and commit.
    ''' </summary>
    Private Sub DataGridView1saleentry_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellValidated
        salemiddlecal()
    End Sub


    Private Sub DataGridView1saleentry_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1saleentry.CellValidating
        salemiddlecal()

        ' Columns 1 and 2 accept numbers only. Setting e.Cancel keeps focus in the cell until a
        ' numeric value is entered. A cell that is not dirty is not checked.
        If (e.ColumnIndex = 1) Then
            If (Me.DataGridView1saleentry.IsCurrentCellDirty) Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If (e.ColumnIndex = 2) Then
            If (Me.DataGridView1saleentry.IsCurrentCellDirty) Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If
    End Sub


    Private Sub DataGridView1saleentry_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellValueChanged
        salemiddlecal()
    End Sub

    Private Sub DataGridView1saleentry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1saleentry.Click

    End Sub

    ''' <summary>
    ''' Commits the edit as soon as the cell turns dirty, so CellValueChanged and salemiddlecal run
    ''' without waiting for the user to leave the cell.
    ''' </summary>
    Private Sub DataGridView1saleentry_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1saleentry.CurrentCellDirtyStateChanged

        If DataGridView1saleentry.IsCurrentCellDirty Then
            DataGridView1saleentry.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub

    Private Sub DataGridView1saleentry_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1saleentry.EditingControlShowing

    End Sub

    ''' <summary>
    ''' Tab jumps out of the grid to the received-amount field. Delete removes a line only when the
    ''' first cell of the current row is selected.
    ''' </summary>
    Private Sub DataGridView1saleentry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1saleentry.KeyDown


        If e.KeyCode = Keys.Tab Then
            txtrecamt.Select()
        ElseIf (e.KeyCode = Keys.Delete) Then
            If Me.DataGridView1saleentry.CurrentRow.Cells(0).Selected = True Then
                Dim ans = MsgBox("<--- DO YOU WANT TO REMOVE SELECTED ITEM NAME ---> ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
                If ans Then
                    ' The saved line is found by invoice number (cell 9) and its maxno (cell 17).
                    cmd = New OleDbCommand("delete from salepos where invno=? and maxno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Me.DataGridView1saleentry.CurrentRow.Cells(9).Value)
                    cmd.Parameters.AddWithValue("?", Me.DataGridView1saleentry.CurrentRow.Cells(17).Value)
                    cmd.ExecuteNonQuery()
                    ' Footer totals lose this row's amount (cell 3), discount (cell 11), tax (cell
                    ' 14) and net (cell 12). The displayed batch stock gets the row's quantity (cell
                    ' 2) back.
                    txtbillamt.Text = Val(txtbillamt.Text) - Val(Me.DataGridView1saleentry.CurrentRow.Cells(3).Value)
                    txtproductdis.Text = Val(txtproductdis.Text) - Val(Me.DataGridView1saleentry.CurrentRow.Cells(11).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) - Val(Val(Me.DataGridView1saleentry.CurrentRow.Cells(14).Value))
                    txtnetamt.Text = Val(txtnetamt.Text) - Val(Me.DataGridView1saleentry.CurrentRow.Cells(12).Value)
                    ' Copies the removed row's batch code, cell-6 value, tax amount and HSN back
                    ' into the entry fields before the row is removed.
                    txtbcode.Text = Me.DataGridView1saleentry.CurrentRow.Cells(13).Value
                    cmbtaxper.Text = Me.DataGridView1saleentry.CurrentRow.Cells(6).Value()
                    txttaxamt.Text = Me.DataGridView1saleentry.CurrentRow.Cells(14).Value
                    txthsn.Text = Me.DataGridView1saleentry.CurrentRow.Cells(15).Value
                    txtbcodestock.Text = Val(txtbcodestock.Text) + Val(Me.DataGridView1saleentry.CurrentRow.Cells(2).Value)
                    ' Counted before the row is removed, so with 4 rows the field shows 3
                    ' afterwards.
                    Txtnoofitemsale.Text = DataGridView1saleentry.Rows.Count - 1
                    DataGridView1saleentry.Rows.Remove(Me.DataGridView1saleentry.CurrentRow)

                End If
            End If
            ' Val returns a Double, so a bill that drops exactly to zero shows as "0", and then
            ' the amount and net fields are cleared. Any other leftover, such as 0.5, leaves them
            ' as they are.
            If txtbillamt.Text = "0" Then
                txtamount.Text = "0.00"
                txtnetamt.Text = 0
            End If
            If txtbillamt.Text = "0" Then
                txtamount.Text = "0.00"
                txtnetamt.Text = 0
            End If


        End If
    End Sub

    Private Sub Button3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Tab Then
            Button6.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Enter moves through the dispatch fields: cmbperson, then cmbtransport, then cmbvehıcla, then
    ''' txtchallanno.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtransport.Select()
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbperson.SelectedIndexChanged

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbvehıcla_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbvehıcla.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtchallanno.Select()
        Else

        End If

    End Sub

    Private Sub cmbvehıcla_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbvehıcla.SelectedIndexChanged

    End Sub

    Private Sub cmbtransport_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtransport.KeyDown

        If e.KeyCode = Keys.Enter Then
            cmbvehıcla.Select()
        Else

        End If
    End Sub

    Private Sub cmbtransport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtransport.SelectedIndexChanged

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker2.Select()
        Else

        End If

    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub txtper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtper.KeyDown


    End Sub

    ''' <summary>
    ''' With RadioButton1 on, cash discount is txtonamt times txtper / 100. For example, 1000 at 5
    ''' gives 50, and with bill 1000, tax 180 and product discount 20, net is 1180 - 70 = 1110.
    ''' </summary>
    Private Sub txtper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtper.TextChanged
        If RadioButton1.Checked = True Then
            txtcashdisamt.Text = Val(txtonamt.Text) * Val(txtper.Text) / 100
            txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text)) - Val(Val(txtproductdis.Text) + Val(txtcashdisamt.Text))
        End If
        Dim taxtot As Decimal
    End Sub

    Private Sub txtonamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtonamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtper.Select()
        Else

        End If

    End Sub

    Private Sub txtonamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtonamt.TextChanged

    End Sub

    Private Sub txtcashdisamt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcashdisamt.KeyDown
    End Sub

    Private Sub txtcashdisamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashdisamt.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfrieght.KeyDown


    End Sub

    ''' <summary>
    ''' With RadioButton2 on, freight is added to the net. For example, bill 1000, tax 180, freight
    ''' 40, product discount 20 and cash discount 50 give a net of 1150.
    ''' </summary>
    Private Sub TextBox3_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfrieght.TextChanged
        If RadioButton2.Checked = True Then
            txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text)) - Val(Val(txtproductdis.Text) + Val(txtcashdisamt.Text))
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1batchdetails.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1batchdetails.KeyDown
        Dim tot, tot1, ttot As Decimal

        ' Escape is also handled further down, where it also returns focus to product selection.
        If e.KeyCode = Keys.Escape Then
            DataGridView1batchdetails.Hide()

        End If

        If e.KeyCode = Keys.Enter Then
            ' An empty batch list skips rate filling and goes straight to the entry group box.
            If DataGridView1batchdetails.Rows.Count = 0 Then
                GroupBox2.Show()
                TextBox1.Select()
            Else
                ' Cell 4 is the MRP, kept to 2 places. The selling rate column depends on the
                ' billing mode: MRP cell 4, SALE cell 3, PUR cell 5, TRADE cell 8, rounded to 3
                ' places. Any other mode leaves txtrate unchanged.
                txtmrprate.Text = Math.Round(DataGridView1batchdetails.CurrentRow.Cells(4).Value, 2)
                If CMBsalebillingon.Text = "MRP" Then
                    txtrate.Text = Math.Round(DataGridView1batchdetails.CurrentRow.Cells(4).Value, 3)
                Else
                    If CMBsalebillingon.Text = "SALE" Then
                        txtrate.Text = Math.Round(DataGridView1batchdetails.CurrentRow.Cells(3).Value, 3)
                    Else
                        If CMBsalebillingon.Text = "PUR" Then
                            txtrate.Text = Math.Round(DataGridView1batchdetails.CurrentRow.Cells(5).Value, 3)
                        Else
                            If CMBsalebillingon.Text = "TRADE" Then
                                txtrate.Text = Math.Round(DataGridView1batchdetails.CurrentRow.Cells(8).Value, 3)
                            End If
                        End If


                    End If
                End If
                ' Cells 0 to 2 give the product number, batch code and the stock on hand shown for
                ' that batch.
                txtpno.Text = DataGridView1batchdetails.CurrentRow.Cells(0).Value
                txtbcode.Text = DataGridView1batchdetails.CurrentRow.Cells(1).Value
                txtbcodestock.Text = DataGridView1batchdetails.CurrentRow.Cells(2).Value
                GroupBox2.Show()
                TextBox3.Show()


                cmd = New OleDbCommand("select * from tax where taxname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtaxper.Text)
                reader = cmd.ExecuteReader
                reader.Read()

                ' The tax row is read only when a tax of that name exists and its column 9 is
                ' "Sale Rate". Otherwise the picked rate stays as it is.
                If reader.HasRows Then
                    If reader.Item(9) = "Sale Rate" Then
                        ' Column 3 must be "1". Whatever column 10 holds and whether column 8 is
                        ' "After" or "Before", all four branches remove included tax the same way:
                        ' rate times p / (100 + p). Rate 118 at 18 gives 18, so the rate becomes
                        ' 100.
                        If reader.Item(10) = "1" And reader.Item(8) = "After" And reader.Item(3) = "1" Then
                            Dim rate As Decimal = Val(txtrate.Text)
                            ' Val reads only the leading number of the tax name, so a name like
                            ' "18%" gives 18. A name that does not start with a digit gives 0,
                            ' which leaves the rate unchanged.
                            taxtot = Val(rate) * Val(cmbtaxper.Text) / Val(Val(100) + Val(cmbtaxper.Text))
                            ' taxtot and Fixrate are class members, so their values stay set after
                            ' this handler returns.
                            Fixrate = Val(txtrate.Text) - Val(taxtot)
                            txtrate.Text = Math.Round(Val(Fixrate), 3)
                        ElseIf reader.Item(10) = "0" And reader.Item(8) = "After" And reader.Item(3) = "1" Then
                            Dim rate As Decimal = Val(txtrate.Text)
                            taxtot = Val(rate) * Val(cmbtaxper.Text) / Val(Val(100) + Val(cmbtaxper.Text))
                            Fixrate = Val(txtrate.Text) - Val(taxtot)
                            txtrate.Text = Math.Round(Val(Fixrate), 3)
                        End If
                        If reader.Item(9) = "Sale Rate" Then
                            If reader.Item(10) = "1" And reader.Item(8) = "Before" And reader.Item(3) = "1" Then
                                Dim rate As Decimal = Val(txtrate.Text)
                                ' taxtot and tot1 are computed here, but Fixrate uses tot, the
                                ' same inclusive-tax split as the "After" branches.
                                taxtot = Convert.ToDouble(rate) * Val(cmbtaxper.Text) / 100
                                tot1 = Val(rate) + Val(taxtot)
                                tot = ((Val(txtrate.Text) * Val(cmbtaxper.Text)) / Val(Val(100) + Val(cmbtaxper.Text)))
                                Fixrate = Val(txtrate.Text) - Convert.ToDouble(tot)
                                txtrate.Text = Math.Round(Val(Fixrate), 3)
                            ElseIf reader.Item(10) = "0" And reader.Item(8) = "Before" And reader.Item(3) = "1" Then
                                Dim rate As Decimal = Val(txtrate.Text)
                                taxtot = Val(rate) * Val(cmbtaxper.Text) / Val(Val(100) + Val(cmbtaxper.Text))
                                ttot = Val(taxtot)
                                Fixrate = Val(txtrate.Text) - Convert.ToDouble(ttot)
                                txtrate.Text = Math.Round(Val(Fixrate), 3)
                            End If
                        End If

                    End If
                End If

                ' The reader is closed before the list is hidden and focus moves to the entry
                ' group box, so cnt is free for the next lookup.
                reader.Close()
                DataGridView1batchdetails.Hide()
                GroupBox2.Show()
                TextBox1.Select()

            End If


        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1batchdetails.Hide()
            cmbproductname.Select()

        End If

    End Sub

    ''' <summary>
    ''' Enter moves on from the first address line to the mobile number field.
    ''' </summary>
    Private Sub txtaddress1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1.Select()
        Else

        End If

    End Sub

    Private Sub TextBox3_TextChanged_3(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txttaxamtfooter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttaxamtfooter.TextChanged

    End Sub

End Class
