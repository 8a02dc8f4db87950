' Handles the estimate sale grid of a wholesale POS form: it checks that the numeric columns hold
' numbers, calls middleedit after edits, and maps keys to actions such as saving, deleting a line,
' adding a return row or setting the series. Deleting a saved line adds its quantity back to stock
' and removes its detail record, then puts its values back into the entry boxes. duespartywise
' fills two grids for the party named in txtname from both the wholesale sale tables and the
' estimate tables, then works out each bill's balance. All database work shares the form-level
' cmd, reader and cnt, so each reader is closed before the next command runs.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Columns 2 to 7 (MRP, sale rate, qty, disc %, disc amount, tax %) accept only numeric text,
    ''' and only when the cell was edited; for example, typing "abc" in column 4 shows the qty
    ''' message and sets e.Cancel, which keeps the user in the cell.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1sale.CellValidating
        If e.ColumnIndex = 2 Then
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
        ' middleedit runs on every validation, including cancelled ones and cells that were not
        ' edited.
        middleedit()
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged
        middleedit()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyDown
        ' End goes to the button for the current mode; when lblupdate is neither "NEW" nor
        ' "UPDATE", the key falls through to the checks below.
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
            Label112.Hide()
            Exit Sub
        End If

        If DataGridView1sale.Rows.Count > 0 Then
            ' Delete acts only when the first (product) cell of the current row is selected, so
            ' Delete pressed in other columns is ignored here.
            If DataGridView1sale.CurrentRow.Cells(0).Selected = True Then
                If e.KeyCode = Keys.Delete Then
                    ' In UPDATE mode the userlock row for the logged-in user must have saledelmed
                    ' = 0; any other value blocks the delete. If no row is found, the delete goes
                    ' ahead.
                    If lblupdate.Text = "UPDATE" Then
                        cmd = New OleDb.OleDbCommand("select saledelmed from userlock where username=?", cnt)
                        cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            If reader(0) = 0 Then
                            Else
                                MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                                reader.Close()
                                Exit Sub
                            End If
                        Loop
                        reader.Close()
                    End If
                    ' On Yes, the row's values go back into the entry boxes so the item can be
                    ' corrected and entered again; cells 13 and 14 fill the note box and free qty.
                    If MsgBox("DO YOU WANT TO THIS ITEM DELETE / UPDATE : " & DataGridView1sale.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        reader.Close()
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
                        ' Adds the line's qty (cell 4) back to the stock of the matching product
                        ' and batch; for example, qty 5 on stock 20 gives 25. A non-numeric cell
                        ' gives Val = 0, so the stock is left as it was.
                        cmd = New OleDb.OleDbCommand("update stockentry set totalstock=totalstock +" & Val(DataGridView1sale.CurrentRow.Cells(4).Value) & " where productname=? and batchno=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.ExecuteNonQuery()
                        reader.Close()
                        ' The stored line is found by entry number, product, batch and the ascno
                        ' in cell 21. For a line that was never saved, the delete matches nothing.
                        cmd = New OleDb.OleDbCommand("delete from salewholsaleestmatedetail where entryno=" & Val(txtentryno.Text) & " and productname=? and batchno=? and ascno=" & Val(DataGridView1sale.CurrentRow.Cells(21).Value) & "", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.ExecuteNonQuery()
                        ' The grid row is removed before middleedit so that middleedit sees the
                        ' reduced grid.
                        DataGridView1sale.Rows.Remove(DataGridView1sale.CurrentRow)
                        middleedit()
                        txtproductname.Select()
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' R adds a placeholder "SALE RETURN" row with the series text "RETURN" in column 17 and
        ' "0.01" in columns 4 and 12, then returns focus to product entry.
        If e.KeyCode = Keys.R Then

            txtseries.Show()
            txtseries.Text = "RETURN"
            DataGridView1sale.Rows.Add("SALE RETURN", "-", 0, 0, "0.01", 0, 0, 0, 0, 0, 0, 0, "0.01", 0, 0, 0, "11/1111", txtseries.Text, 0, 0, 0)
            txtproductname.Select()
            Exit Sub
        End If

        ' S shows the series box. If it is empty, billformatname is reset to "Series" first;
        ' otherwise the current billformatname replaces whatever the box held. Both barcode
        ' branches end the same way.
        If e.KeyCode = Keys.S Then

            txtseries.Show()
            If txtseries.Text = "" Then
                billformatname = "Series"
            End If

            txtseries.Text = billformatname

            If chkbarcodebill.Checked = True Then
                txtproductname.Select()
                Exit Sub
            Else
                txtproductname.Select()
                Exit Sub
            End If

        End If

    End Sub

    Private Sub txtaddless_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddless.KeyDown
    End Sub

    Private Sub txtaddless_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaddless.KeyPress
        ' Allows only the digits 0-9, backspace (8) and the decimal point (46).
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        ' A second point is refused: with "12." already typed, another "." is swallowed.
        If Asc(e.KeyChar) = 46 And txtaddless.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Every change to the add/less amount, including each keystroke, calls middleedit.
    ''' </summary>
    Private Sub txtaddless_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged
        middleedit()
    End Sub

    Private Sub txtcashadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcashadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtonlineadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtonlineadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus to product entry, ticks CheckBox3 and shows DataGridView3.
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
            CheckBox3.Checked = True
            DataGridView3.Show()
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    ''' <summary>
    ''' Clears and shows DataGridView1 (item history) and DataGridView4mobbilldues (bill dues) for
    ''' the account in txtname. Both tables are rebuilt from scratch on each call.
    ''' </summary>
    Sub duespartywise()

        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        DataGridView4mobbilldues.Show()
        DataGridView4mobbilldues.Rows.Clear()
        ' Wholesale sale detail lines are joined to their headers on entryno and filtered by the
        ' header's account; these rows are tagged "W".
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Column 2 packs product, qty and free qty into one text, for example "ABC : 10+2".
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
        Loop
        reader.Close()
        ' The same query against the estimate tables, with rows tagged "E" so the two sources stay
        ' apart in the grid.
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "E")
        Loop
        reader.Close()

        ' Bill headers come in with a 0 placeholder in column 2 for the balance. Column 7 starts
        ' at 0 for adjustments, column 10 holds entrytype and column 11 the account.
        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        Loop
        reader.Close()

        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        Loop
        reader.Close()

        For m As Integer = 0 To DataGridView4mobbilldues.Rows.Count - 1
            ' Adjustments are matched by both entrytype and bill number, because a sale bill and
            ' an estimate bill can share an invoice number.
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(m).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(m).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' sum() returns one row with NULL when no adjustments exist, and that is stored as
                ' 0.
                If IsDBNull(reader(0)) Then
                    DataGridView4mobbilldues.Rows(m).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(m).Cells(7).Value = reader(0)
                End If
            Loop
            reader.Close()

            ' Balance = netamt − (cash + other + adjusted); receiveamt in column 4 is not used.
            ' For example, 1000 − (300 + 200 + 100) = 400.
            DataGridView4mobbilldues.Rows(m).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(m).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(m).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(m).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(m).Cells(7).Value))
        Next

    End Sub
End Class
