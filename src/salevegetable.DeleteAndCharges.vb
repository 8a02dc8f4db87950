' Handles the deletion, charge-entry and stock-lookup events of a vegetable sale form. Every
' database step goes through the shared connection object, whose cmd, cnt and reader members each
' step reuses in turn. Deleting removes a bill's header and detail rows, or a single detail row,
' after a Yes/No prompt. Carry selection fills per-quantity expense and labour amounts, and the
' rate, expense and labour fields each feed calculationmid on every change. A group of charge
' boxes recomputes a total and a net amount while CheckBox2 is ticked, the rounding check resets
' and rounds the net, and a separate group of freight fields recomputes a net purchase rate per
' weight.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes a whole bill: header rows from salegreenveg and line rows from salegreenvegdetails,
    ''' both matched on the entry number in txtinvnoparty and the party name in txtnameeditchange,
    ''' then closes the form. An empty party name stops here with a prompt and puts focus back on
    ''' that box.
    ''' </summary>
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click


        If txtnameeditchange.Text = "" Then
            MsgBox("<--- Please Check Party Edit --->")
            txtnameeditchange.Select()
        Else
            Dim rr As Integer
            ' MsgBox returns a MsgBoxResult whose Yes value equals vbYes, so storing it in an
            ' Integer still lets the comparison below work; any other answer leaves the bill
            ' untouched.
            rr = MsgBox("DO YOU WANT TO BIILL DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If rr = vbYes Then
                connection.cmd = New OleDbCommand("delete from salegreenveg where entryno=? and accountname=?", connection.cnt)
                ' OleDb binds ? markers by position, not by name, so the parameters must be added
                ' in the same order as the markers. Val reads only the leading digits of the entry
                ' number text, so "12A" gives 12 and an empty box gives 0.
                connection.cmd.Parameters.AddWithValue("?", Val(txtinvnoparty.Text))
                connection.cmd.Parameters.AddWithValue("?", txtnameeditchange.Text)
                connection.cmd.ExecuteNonQuery()
                ' The detail rows are removed with the same two keys, so the header and lines of
                ' the bill go together.
                connection.cmd = New OleDbCommand("delete from salegreenvegdetails where entryno=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtinvnoparty.Text))
                connection.cmd.Parameters.AddWithValue("?", txtnameeditchange.Text)
                connection.cmd.ExecuteNonQuery()
                ' Closing happens only after both deletes have run without an exception; a failing
                ' command throws out of this handler before the form closes.
                Me.Close()
            End If

        End If

    End Sub
    Private Sub txtamountmid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamountmid.TextChanged

    End Sub
    ''' <summary>
    ''' Enter moves focus from the sale rate to txtgexp, part of a fixed keyboard chain: rate, then
    ''' expense, then labour, then txtlessamt.
    ''' </summary>
    Private Sub txtsalerate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtgexp.Select()
        ElseIf e.KeyCode = Keys.Escape Then
        End If
    End Sub
    Private Sub txtsalerate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        ' Lets through only digit characters (codes 48 to 57), backspace (8) and the decimal point
        ' (46); every other typed character is swallowed by setting Handled.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If

        ' A second point is refused when the text already holds one, so "12.5" cannot become
        ' "12.5."; the check looks at the whole text, so it also refuses a point typed over a
        ' selected existing point.
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtsalerate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged
        ' Every change to the rate, including one made in code, re-runs calculationmid.
        calculationmid()
    End Sub
    Private Sub txtcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgexp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlabour.Select()
        ElseIf e.KeyCode = Keys.Escape Then
        End If

    End Sub
    ''' <summary>
    ''' Same digit, backspace and single decimal point filter as the sale rate box, applied to
    ''' txtgexp.
    ''' </summary>
    Private Sub txtcharge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtgexp.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If

        If Asc(e.KeyChar) = 46 And txtgexp.Text.Contains(".") Then
            e.Handled = True
        End If


    End Sub
    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgexp.TextChanged
        ' txtgexp is also written by the carry lookup, so that lookup triggers this recalculation
        ' too.
        calculationmid()
    End Sub
    Private Sub txtcarry_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarry.DropDown

    End Sub
    Private Sub txtcarry_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarry.GotFocus
        ' Opening the list on focus lets the user pick a carry type straight away with the
        ' keyboard.
        txtcarry.DroppedDown = True
    End Sub
    ''' <summary>
    ''' On Enter, looks up the per-unit expense and labour amounts for the typed carry name and
    ''' multiplies them by the quantity, then moves focus to txtqty whether or not the lookup
    ''' succeeded.
    ''' </summary>
    Private Sub txtcarry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarry.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try

                ' Both amounts are zeroed first, so an unknown carry name leaves them at 0 rather
                ' than at the previous carry's values; each assignment also fires its TextChanged
                ' handler and so calculationmid.
                txtgexp.Text = 0
                txtlabour.Text = 0
                connection.cmd = New OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtcarry.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' Per-unit amount times quantity: gexpamt 2 and labouramt 3 with a quantity of
                    ' 10 give 20 and 30. If several rows share the carry name, the last one read
                    ' wins. A null column makes the multiplication throw, which lands in the
                    ' Catch.
                    txtgexp.Text = (connection.reader.Item(0) * Val(txtqty.Text))
                    txtlabour.Text = (connection.reader.Item(1) * Val(txtqty.Text))

                End While
                connection.reader.Close()
            Catch ex As Exception
                ' The shared reader is closed on error so that the next command on the shared
                ' connection does not start while it is still open.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                    connection.reader.Close()
                End If
                MsgBox(ex.Message)
            End Try
            txtqty.Select()
        ElseIf e.KeyCode = Keys.Escape Then
        End If
    End Sub
    ''' <summary>
    ''' Runs the same lookup as the Enter key when a carry is chosen from the list, without moving
    ''' focus.
    ''' </summary>
    Private Sub txtcarry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarry.SelectedIndexChanged
        Try

            txtgexp.Text = 0
            txtlabour.Text = 0
            connection.cmd = New OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtcarry.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Same per-quantity calculation as the Enter path; with a quantity of 0 or
                ' non-numeric text, Val gives 0 and both amounts become 0.
                txtgexp.Text = (connection.reader.Item(0) * Val(txtqty.Text))
                txtlabour.Text = (connection.reader.Item(1) * Val(txtqty.Text))

            End While
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        ' Enter on a row of the product list picks that product, swaps the list for the batch grid
        ' and fills one row per stock entry with its live balance. The CurrentRow check keeps an
        ' empty grid from reaching the cell reads.
        If e.KeyCode = Keys.Enter AndAlso DataGridView2.CurrentRow IsNot Nothing Then
            DataGridView2.Hide()
            txtproductname.Text = DataGridView2.CurrentRow.Cells(0).Value
            DataGridView3productname.Show()
            Try

                ' With the zero-stock box ticked, every stock entry of the product is listed;
                ' otherwise the query below drops entries whose stored totalstock is 0.
                If chkzerostock.Checked = True Then
                    instock = 0
                    outstock = 0
                    DataGridView3productname.Rows.Clear()
                    ' Each row starts as stored total stock, a "-" placeholder for the party, unit
                    ' name, batch number and 0 in cell 4. Cells 1 and 4 to 6 are overwritten from
                    ' the purchase table below, so the grid needs at least seven columns.
                    connection.cmd = New OleDbCommand("select st.totalstock,p.unitname,st.batchno,0 from stockentry st,productname p where p.productname=st.productname and st.productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        DataGridView3productname.Rows.Add(connection.reader.Item(0), "-", connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3))
                    End While
                    connection.reader.Close()

                    Dim i As Integer
                    ' For each batch row, three more queries run in turn on the shared command and
                    ' reader, and each reader is closed before the next ExecuteReader.
                    For i = 0 To DataGridView3productname.Rows.Count - 1
                        ' Fills in the party, date, van number and quantity of the purchase for
                        ' this product and batch; if a batch has more than one purchase row, the
                        ' last one read is shown.
                        connection.cmd = New OleDbCommand("select accountname,entrydate,vanno,qty from purchasegreenveg where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        ' The batch cell value is passed as text; Convert.ToString turns a null
                        ' cell into an empty string.
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            DataGridView3productname.Rows(i).Cells(1).Value = connection.reader.Item(0)
                            DataGridView3productname.Rows(i).Cells(4).Value = connection.reader.Item(1)
                            DataGridView3productname.Rows(i).Cells(5).Value = connection.reader.Item(2)
                            DataGridView3productname.Rows(i).Cells(6).Value = connection.reader.Item(3)
                        End While
                        connection.reader.Close()

                        connection.cmd = New OleDbCommand("select sum(qty) from purchasegreenveg where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            ' SUM returns a single row even when no purchases match, holding a
                            ' null, which is read here as 0 so the subtraction below still works.
                            If IsDBNull(connection.reader.Item(0)) = True Then
                                instock = 0
                            Else
                                instock = connection.reader.Item(0)
                            End If

                        End While
                        connection.reader.Close()

                        connection.cmd = New OleDbCommand("select sum(qty) from salegreenvegdetails where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If IsDBNull(connection.reader.Item(0)) = True Then
                                outstock = 0
                            Else
                                outstock = connection.reader.Item(0)
                            End If

                        End While
                        connection.reader.Close()
                        ' The displayed stock is recomputed as total purchased minus total sold
                        ' for the batch, replacing the stored totalstock loaded earlier: 500
                        ' bought and 320 sold show 180.
                        DataGridView3productname.Rows(i).Cells(0).Value = instock - outstock
                    Next
                Else
                    instock = 0
                    outstock = 0
                    DataGridView3productname.Rows.Clear()
                    ' The filter here is on the stored totalstock, so a batch stored as 0 is
                    ' skipped even if purchases minus sales would not be 0, and a listed batch may
                    ' still show 0 after recomputing.
                    connection.cmd = New OleDbCommand("select st.totalstock,p.unitname,st.batchno,0 from stockentry st,productname p where p.productname=st.productname and st.productname=? and st.totalstock<>0", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        DataGridView3productname.Rows.Add(connection.reader.Item(0), "-", connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3))
                    End While
                    connection.reader.Close()

                    Dim i As Integer
                    ' Same per-batch enrichment as the zero-stock branch above: purchase details,
                    ' then purchased sum, then sold sum.
                    For i = 0 To DataGridView3productname.Rows.Count - 1
                        connection.cmd = New OleDbCommand("select accountname,entrydate,vanno,qty from purchasegreenveg where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            DataGridView3productname.Rows(i).Cells(1).Value = connection.reader.Item(0)
                            DataGridView3productname.Rows(i).Cells(4).Value = connection.reader.Item(1)
                            DataGridView3productname.Rows(i).Cells(5).Value = connection.reader.Item(2)
                            DataGridView3productname.Rows(i).Cells(6).Value = connection.reader.Item(3)
                        End While
                        connection.reader.Close()

                        connection.cmd = New OleDbCommand("select sum(qty) from purchasegreenveg where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If IsDBNull(connection.reader.Item(0)) = True Then
                                instock = 0
                            Else
                                instock = connection.reader.Item(0)
                            End If

                        End While
                        connection.reader.Close()

                        connection.cmd = New OleDbCommand("select sum(qty) from salegreenvegdetails where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3productname.Rows(i).Cells(3).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If IsDBNull(connection.reader.Item(0)) = True Then
                                outstock = 0
                            Else
                                outstock = connection.reader.Item(0)
                            End If

                        End While
                        connection.reader.Close()
                        ' Same purchased-minus-sold balance as above.
                        DataGridView3productname.Rows(i).Cells(0).Value = instock - outstock
                    Next



                End If
            Catch ex As Exception
                ' An error shows its message and leaves the grid with whatever rows were filled up
                ' to that point; focus still moves to the batch grid below.
                MsgBox(ex.Message)
            End Try
            DataGridView2.Hide()
            DataGridView3productname.Select()
        ElseIf e.KeyCode = Keys.Escape Then

        End If

    End Sub
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Ticking CheckBox2 enables and shows the extra charges group and puts the cursor on its
        ' first field. Unticking hides it but leaves the total and net as last computed.
        If CheckBox2.Checked = True Then
            GroupBox3.Enabled = True
            GroupBox3.Show()
            txttransportcharge.Select()
        Else
            GroupBox3.Enabled = False
            GroupBox3.Hide()

        End If
    End Sub
    Private Sub txttransportcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttransportcharge.TextChanged
        If CheckBox2.Checked = True Then
            ' Total charge is the sum of transport, gaddi, labour and other charges, and net adds
            ' that total and the carrying charge to the amount. For example, amount 1000 with
            ' charges 50, 20, 30 and 0 and carrying 15 gives total 100 and net 1115.
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub
    Private Sub txtcarringcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarringcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' On Enter this uses a different sum from the TextChanged handlers: amount plus fare
            ' plus carrying charge, without the four-part total. It then moves on to the rounding
            ' check box.
            txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
            chkroundedoff.Select()
        End If
    End Sub
    Private Sub txtcarringcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarringcharge.TextChanged
        If CheckBox2.Checked = True Then
            ' Edits to any of the five charge boxes recompute the same two figures, but only while
            ' CheckBox2 is ticked.
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            ' Net here is amount plus the four-part total plus the carrying charge.
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub
    Private Sub txtgaddicharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgaddicharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub
    Private Sub txtlabourcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabourcharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)

        End If
    End Sub
    Private Sub txtothercharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtothercharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkroundedoff.CheckedChanged
        ' Before rounding, net is reset to amount plus fare plus carrying plus other charge. Any
        ' net set by the charge handlers is therefore replaced on every toggle, whether the box is
        ' being ticked or unticked.
        txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text) + Val(txtothercharge.Text)
        Dim roundedabove As Integer
        Dim netamt As Integer
        ' Assigning a Double to an Integer rounds to the nearest whole number, with halves going
        ' to the even neighbour, while Truncate drops the fraction. The net minus its truncated
        ' value is the fractional part kept in txtrounded.
        roundedabove = Val(txtnetamt.Text)
        netamt = Math.Truncate(Val(txtnetamt.Text))
        txtrounded.Text = Val(txtnetamt.Text) - netamt
        ' For a fraction of at least one half, the adjustment becomes the rounded value minus the
        ' net, e.g. 123.6 gives 124 - 123.6 = 0.4 and net 124. For 124.5 the Integer conversion
        ' gives 124, so the adjustment is -0.5 and net becomes 124.
        If Val(txtrounded.Text) >= 0.5 Then
            txtrounded.Text = Val(roundedabove) - Val(txtnetamt.Text)
            txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + Val(txtrounded.Text))
            txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
        Else
            ' For a fraction below one half, net is rounded to the nearest whole number and the
            ' fraction stays as shown, e.g. 123.3 gives net 123 with 0.3 in txtrounded.
            txtnetamt.Text = Math.Round(Val(txtnetamt.Text))
            txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
        End If
    End Sub
    Private Sub txtlabour_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlabour.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on labour moves to txtlessamt, closing the rate, expense and labour chain.
            txtlessamt.Select()
        ElseIf e.KeyCode = Keys.Escape Then
        End If
    End Sub
    Private Sub txtlabour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabour.TextChanged
        ' Labour changes, including those written by the carry lookup, also re-run calculationmid.
        calculationmid()
    End Sub
    Private Sub txtadj_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfareamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the fare box sets net to amount plus fare plus carrying charge and moves to
            ' the carrying charge box.
            txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
            txtcarringcharge.Select()
        ElseIf e.KeyCode = Keys.Escape Then

        End If
    End Sub
    Private Sub txtadj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfareamt.TextChanged

    End Sub
    Private Sub txtamounttotalmid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamounttotalmid.KeyDown

    End Sub
    Private Sub txtamounttotalmid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamounttotalmid.TextChanged

    End Sub
    Private Sub txttotalcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalcharge.TextChanged

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Delete on a line asks for confirmation, then removes the matching detail record by entry
        ' number, product (cell 0) and batch (cell 1) before dropping the row from the grid; a No
        ' answer changes nothing.
        If e.KeyCode = Keys.Delete Then
            Dim rr As Integer
            rr = MsgBox("DO YOU WANT TO ITEM DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If rr = vbYes Then
                connection.cmd = New OleDbCommand("delete from salegreenvegdetails where entryno=? and productname=? and batchno=?", connection.cnt)
                ' Unlike the whole-bill delete, this one keys on txtinvnoauoto and does not
                ' include the party name.
                connection.cmd.Parameters.AddWithValue("?", Val(txtinvnoauoto.Text))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
                connection.cmd.ExecuteNonQuery()
                ' The grid row is removed only after ExecuteNonQuery returns, so a failing delete
                ' throws before the grid changes.
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If

        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Opens the Windows calculator from its fixed path, minimized but with focus.
        Shell("c:\windows\system32\calc.exe", AppWinStyle.MinimizedFocus)
    End Sub
    Private Sub txttime_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttime.KeyDown

    End Sub
    Private Sub txttime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttime.TextChanged

    End Sub
    Private Sub txtweightfrieght_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweightfrieght.KeyDown
        ' Enter on weight, the last field of the freight chain (net amount, supplier freight, self
        ' freight, other expense, weight), copies the computed net rate to TextBox1, moves to
        ' Button1 and hides the freight group.
        If e.KeyCode = Keys.Enter Then
            TextBox1.Text = txtnetpurrate.Text
            Button1.Select()
            GroupBox4.Hide()

        Else
        End If
    End Sub
    Private Sub txtweightfrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweightfrieght.TextChanged
        ' Each freight field re-runs netratecalculate on every change, so the rate follows partial
        ' input as it is typed.
        netratecalculate()
    End Sub
    Private Sub txtnetamtformula_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnetamtformula.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsupplierfrieght.Select()
        Else
        End If
    End Sub
    Private Sub txtnetamtformula_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnetamtformula.TextChanged
        netratecalculate()
    End Sub
    Sub netratecalculate()
        ' Net purchase rate is the four costs divided by weight: 1000 + 50 + 30 + 20 over 55 gives
        ' 20. Val returns Double, so a weight of 0 or blank does not throw; the division yields a
        ' non-finite value that is written to the box as text.
        txtnetpurrate.Text = Val((Val(txtnetamtformula.Text) + Val(txtsupplierfrieght.Text) + Val(txtselffrieght.Text) + Val(txtotherexp.Text))) / Val(txtweightfrieght.Text)
    End Sub
    Private Sub txtsupplierfrieght_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupplierfrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtselffrieght.Select()
        Else
        End If
    End Sub
    Private Sub txtsupplierfrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsupplierfrieght.TextChanged
        netratecalculate()
    End Sub
    Private Sub txtselffrieght_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtselffrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtotherexp.Select()
        Else
        End If
    End Sub
    Private Sub txtselffrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtselffrieght.TextChanged
        netratecalculate()
    End Sub
    Private Sub txtotherexp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtotherexp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweightfrieght.Select()

        Else
        End If
    End Sub
    Private Sub txtotherexp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtotherexp.TextChanged
        netratecalculate()
    End Sub

End Class
