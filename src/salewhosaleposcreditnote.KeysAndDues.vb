' Handles keys on the credit note's item grid and the add/less box, and loads a party's dues. On
' Delete, a saved note first passes a per-user lock check. The chosen line is then copied back
' into the entry fields and its quantity is taken back out of stock. Its stored line is deleted,
' and the grid row is removed before middleedit runs. R and S set the series text. duespartywise
' fills two grids from the wholesale sale and estimate tables, then works out each bill's
' outstanding amount. All database work goes through the class's shared cmd, reader and cnt.
Imports System.Data.OleDb
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape leaves the grid for product entry. Delete acts only when there are rows and the
    ''' current row's first cell is selected, so Delete in another column does nothing. R and S are
    ''' tested after this block, whatever the row count.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtproductname.Select()
            Label112.Hide()
        ElseIf DataGridView1sale.Rows.Count > 0 Then
            If (DataGridView1sale.CurrentRow.Cells(0).Selected) Then
                If e.KeyCode = Keys.Delete Then
                    ' The lock is read only when lblupdate shows UPDATE, so lines of a new note
                    ' can be removed freely. A nonzero saledelmed for the logged-in user stops the
                    ' delete. If the user has no userlock row, the loop never runs and the delete
                    ' goes ahead.
                    If lblupdate.Text = "UPDATE" Then
                        cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
                        cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
                        reader = cmd.ExecuteReader
                        While (reader.Read)

                            If reader.Item(0) = 0 Then
                            Else
                                MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                                ' The reader is closed on this early exit too, as on the normal
                                ' path below.
                                reader.Close()
                                Exit Sub
                            End If
                        End While

                        reader.Close()

                    End If
                    ' Answering No leaves both the grid and the database untouched.
                    If MsgBox("DO YOU WANT TO THIS ITEM DELETE / UPDATE : " & DataGridView1sale.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        reader.Close()

                        ' The line is copied into the entry boxes by cell position (cells 0 to 8
                        ' in order, 13 to RichTextBox1, 14 to txtfreeqty) so it can be corrected
                        ' and re-added. The grid's column order must stay in step with these
                        ' indexes.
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
                        ' A saved line's returned quantity plus free (cells 4 and 14) came into
                        ' stock on save, so it goes back out, matched on product and batch, before
                        ' the stored line is deleted, as the note's update and delete do for its
                        ' stored lines. A line not yet saved has no stored line in creditnotedetail
                        ' and brought nothing into stock.
                        cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val(DataGridView1sale.CurrentRow.Cells(4).Value) + Val(DataGridView1sale.CurrentRow.Cells(14).Value) & " where productname=? and batchno=? and exists (select * from creditnotedetail where entryno=? and productname=? and batchno=?)", cnt)
                        ' The amount is built into the SQL text, and + binds tighter than &, so
                        ' quantity 5 with free 1 gives totalstock -6. The five ? values bind in
                        ' order: product and batch for the update, then entry number, product and
                        ' batch for the exists test.
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.ExecuteNonQuery()
                        reader.Close()

                        ' This removes every stored line of this note with the same product and
                        ' batch. The entry number goes into the text through Val, so a blank box
                        ' gives 0.
                        cmd = New OleDbCommand("delete from creditnotedetail where entryno=" & Val(txtentryno.Text) & " and productname=? and batchno=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.ExecuteNonQuery()
                        ' The grid row is removed only after both statements have read its cell
                        ' values, and middleedit is then called, as it is on every add/less
                        ' change.
                        DataGridView1sale.Rows.Remove(DataGridView1sale.CurrentRow)
                        middleedit()
                        txtproductname.Select()

                    End If
                End If
            End If
        End If
        If e.KeyCode = Keys.R Then
            txtseries.Show()
            txtseries.Text = "RETURN"
            ' Adds a grid-only row titled SALE RETURN with batch -, mostly zero values and the
            ' series RETURN in its eighteenth cell; nothing is written to the database.
            DataGridView1sale.Rows.Add("SALE RETURN", "-", 0, 0, "0.01", 0, 0, 0, 0, 0, 0, 0, "0.01", 0, 0, 0, "11/1111", txtseries.Text)

            txtproductname.Select()
        End If
        If e.KeyCode = Keys.S Then
            txtseries.Show()
            ' An empty series box resets billformatname to Series; otherwise the box is
            ' overwritten with whatever billformatname already holds.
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
    Private Sub txtaddless_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaddless.KeyPress
        ' Allows digits (codes 48 to 57), backspace (8) and period (46) and swallows any other
        ' key. A period is also swallowed once the text has one, so 12.5 can be typed but 12.5.
        ' cannot.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtaddless.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtcashadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub txtaddless_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged

        ' Every change to the add/less value reruns middleedit, the same routine called after a
        ' line is deleted.
        middleedit()
    End Sub
    Private Sub txtcashadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtonlineadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtonlineadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus to product entry, ticks CheckBox3 and shows DataGridView3; other keys
        ' do nothing.
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
            CheckBox3.Checked = True
            DataGridView3.Show()
        Else

        End If


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub
    ''' <summary>
    ''' Fills DataGridView1 with item lines and DataGridView4mobbilldues with bills for the account
    ''' in txtname, taken from both sale and estimate tables. Both grids are cleared first, so
    ''' repeated calls do not pile up rows.
    ''' </summary>
    Public Sub duespartywise()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        DataGridView4mobbilldues.Show()
        DataGridView4mobbilldues.Rows.Clear()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            ' Column 2 joins product, quantity and free as text, e.g. product : 10+2. The last
            ' cell marks the source: W for sale lines, E for estimate lines.
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "W")
        End While
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "E")
        End While
        reader.Close()
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            ' Bill row layout: 0 date, 1 invoice number, 2 due (set below), 3 net amount, 4
            ' receiveamt, 5 cash received, 6 other received, 7 adjustments (set below), 8 and 9
            ' fixed, 10 entry type, 11 account name.
            DataGridView4mobbilldues.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, ".", 0, reader.Item(8), reader.Item(7))

        End While
        reader.Close()
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)

            DataGridView4mobbilldues.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, ".", 0, reader.Item(8), reader.Item(7))

        End While
        reader.Close()

        ' Runs after both bill queries, so sale and estimate bills alike get adjustments. Cell 10
        ' (entry type) and cell 1 (invoice number) pick the saleadjentry rows.
        For i As Integer = 0 To DataGridView4mobbilldues.Rows.Count - 1
            cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' A sum over no matching rows comes back as DBNull, which is stored as 0.
                If IsDBNull(reader.Item(0)) Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader.Item(0)
                End If

            End While
            reader.Close()

            ' Due is net minus cash, other and adjustments; receiveamt in cell 4 plays no part.
            ' E.g. net 1000, cash 300, other 200 and adjusted 100 give a due of 400.
            DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))

        Next


    End Sub


End Class
