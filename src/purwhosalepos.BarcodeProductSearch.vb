' Looks up products for a wholesale point-of-sale form and fills the line-entry fields from the
' productname and stockentry tables. Each keystroke in the product box refreshes a suggestion
' grid, matched by name, barcode or group prefix. Enter resolves the chosen product into batch,
' MRP, rate and tax fields. A product with more than one stock batch opens a batch grid to choose
' from; a single batch is copied straight into the fields. All queries share the form-level
' command, reader and connection (cmd, reader, cnt), so each reader is closed before the next
' command runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the invoice list on salepointofsaleupdate with today's rows from saleentrywho,
    ''' newest entry first, and keeps a running total of net amounts. Both ends of the between range
    ''' use the same date from homepage's picker, so only that one day matches. The # delimiters
    ''' mark date literals in the OLE DB SQL dialect. This form closes whether or not the load
    ''' succeeds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            ' The total is reset before the loop so a second click does not add onto the previous
            ' sum.
            salepointofsaleupdate.txtnetamt.Text = 0
            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()
            Dim str1 As String = "select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno desc"


            cmd = New OleDbCommand(str1, cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The two address columns are joined with " , " into one cell, and the constant 0
                ' selected last fills the final grid column.
                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6) & " , " & reader.Item(7), reader.Item(8))
                ' Val turns the running text back into a number before adding, so net amounts of
                ' 150 and 250 leave 400.
                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + reader.Item(2)
            End While
            reader.Close()

        Catch ex As Exception
            ' A failed read may leave the shared reader open, and closing it here keeps later
            ' commands on the same connection usable.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cmbbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs in barcode billing mode and treats txtproductname as a barcode. It replaces the barcode
    ''' with the matching product name and tax percent, then counts that product's stock batches.
    ''' More than one batch shows the batch grid for a choice. Otherwise the single batch's number,
    ''' MRP, sale rate and stock go into the entry fields.
    ''' </summary>
    Sub barcodebillset()
        ' The caller may have left the shared reader open from an earlier query, so it is closed
        ' before the adapter uses the connection.
        reader.Close()
        Dim dt As New DataSet
        Dim ch111 As String = "select productname,saletax from productname  where barcodeno=?"
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
        ' OleDb binds ? parameters by position, not by name, so the order of AddWithValue calls
        ' must match the order of the placeholders.
        da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        da.Fill(dt, "productname")
        ' An unknown barcode leaves the table empty, so nothing is filled and focus stays in the
        ' product box.
        If dt.Tables(0).Rows.Count = 0 Then
            txtproductname.Select()
            Exit Sub
        End If
        ' If several products share a barcode, only the first row is used. Putting the name back
        ' into the text box lets the following queries match on productname.
        txtproductname.Text = dt.Tables(0).Rows(0).Item(0)
        txttaxper.Text = dt.Tables(0).Rows(0).Item(1)
        txtpurrate.Select()

        ' Each scanned item starts with a quantity of 1.
        txtqty.Text = 1
        ' The join counts only stock rows whose product exists in the master table, and count
        ' ignores rows with a null batchno.
        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' The count comes back as a single row. For example, 3 batches open the batch grid,
            ' while 1 or 0 take the single-batch branch.
            If reader.Item(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                ' The count reader is replaced by the batch reader. The sub exits after the batch
                ' grid is filled, so the outer loop never resumes.
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                End While
                reader.Close()
                ' The suggestion grid is hidden so only the batch grid is visible while the user
                ' picks a batch.
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                txtbatchno.Select()
                Exit Sub
            Else
                reader.Close()
                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A null batch number shows "-" and leaves MRP, rate and stock as they were.
                    If IsDBNull(reader.Item(0)) = True Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader.Item(0)
                        txtmrp.Text = reader.Item(1)
                        ' salerateitem keeps the unadjusted sale rate, which the tax removal below
                        ' works from.
                        salerateitem = reader.Item(2)
                        txtpurrate.Text = reader.Item(2)
                        lblstocktotal.Text = reader.Item(4)
                        txtbatchno.Select()
                        txtqty.Text = 1
                        If incusiverate = 1 Then

                            ' When incusiverate is 1, the rate counts as tax-inclusive and the tax
                            ' is taken out as rate − rate×tax/(100+tax). For example, 118 at 18%
                            ' gives 118 − 2124/118 = 100.
                            txtpurrate.Text = Math.Round(Val(salerateitem) - Val((Val(salerateitem) * Val(txttaxper.Text)) / Val(100 + Val(txttaxper.Text))), 2)

                        End If
                    End If
                End While
                reader.Close()
                Exit Sub
            End If
        End While
        ' Reached only when the count query returns no row, because both branches above leave the
        ' sub.
        DataGridView3.Hide()
    End Sub
    ''' <summary>
    ''' Keyboard handling for the product box. Tab and Escape move focus. End jumps to save or
    ''' update. F2 switches to name mode and shows the batch box, F6 switches to barcode mode, and
    ''' F3 opens the product entry form. Enter resolves the product, and Down moves into whichever
    ''' suggestion grid is active.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Tab Then
            txtaddless.Select()
        ElseIf e.KeyCode = Keys.End Then
            ' lblupdate decides whether End lands on save or update; any other text leaves focus
            ' where it is.
            If lblupdate.Text = "NEW" Then
                btnsave.Select()
            ElseIf lblupdate.Text = "UPDATE" Then
                btnupdate.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            txtmobileno.Select()
        ElseIf e.KeyCode = Keys.F2 Then
            chkbarcodebill.Checked = False
            txtbatchno.Show()
        ElseIf e.KeyCode = Keys.F6 Then
            chkbarcodebill.Checked = True
        ElseIf e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Select Product Name -->")
                txtproductname.Select()
            Else
                ' Barcode mode hands off to barcodebillset. Name mode takes the product from the
                ' current row of DataGridView3 instead.
                If chkbarcodebill.Checked = True Then
                    barcodebillset()
                Else


                    ' With no suggestion rows, the else branch below zeroes MRP, rate and tax so
                    ' the user can type them in.
                    If DataGridView3.Rows.Count > 0 Then
                        txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
                        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' Same batch rule as barcodebillset, except focus returns to the
                            ' product box after the batch grid is filled.
                            If reader.Item(0) > 1 Then
                                GroupBox7batchdetails.Show()
                                DataGridView4posgride.Show()
                                DataGridView4batch.Show()
                                DataGridView4batch.Rows.Clear()
                                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                                reader = cmd.ExecuteReader
                                While reader.Read

                                    DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                                End While
                                reader.Close()
                                DataGridView4posgride.Hide()
                                GroupBox7itemgride.Hide()
                                txtproductname.Select()
                                Exit Sub
                            Else

                                reader.Close()
                                cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    If IsDBNull(reader.Item(0)) = True Then
                                        txtbatchno.Text = "-"
                                    Else
                                        txtbatchno.Text = reader.Item(0)
                                        ' The header of sale grid column 3 picks the billed price:
                                        ' "MRP" uses the MRP, and "SALE" uses the sale rate. Any
                                        ' other header leaves salerateitem and the rate box as
                                        ' they were.
                                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                            txtmrp.Text = reader.Item(1)
                                            salerateitem = txtmrp.Text
                                            txtpurrate.Text = txtmrp.Text
                                        End If
                                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                            salerateitem = reader.Item(2)
                                            txtpurrate.Text = reader.Item(2)
                                        End If
                                        ' Same tax-inclusive adjustment as in barcodebillset,
                                        ' applied to whichever price was chosen above.
                                        If incusiverate = 1 Then

                                            txtpurrate.Text = Math.Round(Val(salerateitem) - Val((Val(salerateitem) * Val(txttaxper.Text)) / Val(100 + Val(txttaxper.Text))), 2)

                                        End If
                                        ' A zero rate, in any of its three text forms, turns the
                                        ' rate box yellow so it gets noticed. Otherwise quantity
                                        ' is highlighted. Focus goes to the batch box in both
                                        ' cases.
                                        If txtpurrate.Text = "0" Or txtpurrate.Text = "0.00" Or txtpurrate.Text = "0.0" Then
                                            txtpurrate.BackColor = Color.Yellow
                                            txtbatchno.Select()
                                        Else
                                            txtpurrate.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            txtbatchno.Select()
                                        End If

                                    End If

                                End While
                                reader.Close()
                                ' The count query returns one row, so leaving the loop here goes on
                                ' to the earlier-sales list below.
                                Exit While
                            End If

                        End While
                        ' After a single-batch fill, the earlier sales of this product to the
                        ' customer in txtname are listed. The multi-batch path has already exited
                        ' and never gets here.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        DataGridView1purinfo.Show()
                        DataGridView1purinfo.Rows.Clear()
                        ' The two positional parameters are product and then account name, in that
                        ' order.
                        cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
                        cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' Quantity and free quantity are shown together, so 10 and 2 appear as
                            ' "10+2".
                            DataGridView1purinfo.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5))
                        End While
                        reader.Close()
                        txtmrp.Select()
                    Else
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        txtmrp.Text = 0
                        txtpurrate.Text = 0
                        txttaxper.Text = 0
                        txtmrp.Select()

                    End If
                End If
            End If
        ElseIf e.KeyCode = Keys.F3 Then

            ' AddOwnedForm keeps productnameentry above this form and minimizes it along with this
            ' form.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()


        ElseIf e.KeyCode = Keys.Down Then
            ' CheckBox3 picks the suggestion grid that Down moves into: checked uses
            ' DataGridView3, and unchecked uses DataGridView4posgride. An empty grid keeps focus
            ' in the product box.
            If CheckBox3.Checked = True Then
                If DataGridView3.Rows.Count > 0 Then
                    DataGridView3.Select()
                Else
                    txtproductname.Select()
                    Exit Sub
                End If
            End If
            If CheckBox3.Checked = False Then
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.Select()
                Else
                    txtproductname.Select()
                End If
            Else

            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the suggestions on each key press. KeyPress fires before the typed character
    ''' reaches Text, so each search uses the text as it stood before this key.
    ''' </summary>
    Private Sub txtproductname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtproductname.KeyPress
        ' When chkitemsearchtype is on, cmbitemsearch picks the column to match: ITEM matches the
        ' product name, BARCODE the barcode, and GROUP the group name. Appending % makes it a
        ' starts-with match, so "PAR" matches "PARACETAMOL".
        If chkitemsearchtype.Checked = True Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            If cmbitemsearch.Text = "ITEM" Then
                Dim dt As New DataSet
                ' PurRate is selected as a constant 0 so the bound grid keeps the same column
                ' layout as the other searches.
                Dim ch111 As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(dt, "productlistpos")
                ' Binding a new table on each key replaces the previous results rather than adding
                ' to them.
                DataGridView4posgride.DataSource = (dt.Tables(0))
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then

                    ' The first match is made current, so Enter or Down works on it without a
                    ' click.
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)

                End If
            End If
            If cmbitemsearch.Text = "BARCODE" Then
                Dim dt As New DataSet
                Dim ch111 As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.barcodeno like ? order by p.productname asc"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(dt, "productlistpos")
                DataGridView4posgride.DataSource = (dt.Tables(0))
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then

                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)

                End If
            End If
            If cmbitemsearch.Text = "GROUP" Then
                Dim dt As New DataSet
                Dim ch111 As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.groupname like ? order by p.productname asc"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(dt, "productlistpos")
                DataGridView4posgride.DataSource = (dt.Tables(0))
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then

                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)

                End If
            End If
        End If
        ' With CheckBox3 off, the suggestions go into DataGridView4posgride, and the stock of the
        ' current row is shown afterwards.
        If CheckBox3.Checked = False Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            likeproduct = 1
            If likeproduct = 0 Then
                Dim dt As New DataSet
                Dim ch111 As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(dt, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then

                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)

                End If
            Else
                Dim dt As New DataSet
                Dim ch111 As String = "select p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(ch111, cnt) ' command binding
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(dt, "productlistpos")

                DataGridView4posgride.DataSource = (dt.Tables(0))
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                End If

            End If
            ' Sums totalstock over all batches of the current product. A null sum, meaning no
            ' stock rows, shows 0 and leaves the Qty cell alone; any other sum also overwrites
            ' that row's Qty cell.
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader.Item(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
            End If
        End If
        CheckBox4.Checked = False
        GroupBox4.Hide()
        ' With CheckBox3 on, outside barcode mode, DataGridView3 is filled row by row from a
        ' reader instead of being bound, and its stock column starts at 0.
        If CheckBox3.Checked = True Then
            If chkbarcodebill.Checked = False Then
                DataGridView3.Rows.Clear()
                DataGridView3.Show()
                DataGridView4posgride.Hide()
                reader.Close()
                cmd = New OleDbCommand("select P.productname,0,P.groupname,p.SaleRate,0,P.saletax,p.packqty,p.unitname,p.barcodeno from productname P where P.productname like ? order by P.productname asc", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Group name and barcode share one cell as "group - barcode".
                    DataGridView3.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & " - " & reader.Item(8), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                End While
                reader.Close()
                ' When realstock is 1, each row's 0 stock is replaced by its summed totalstock.
                ' This runs one query per row, so the cost grows with the number of suggestions.
                If realstock = 1 Then
                    For i = 0 To DataGridView3.Rows.Count - 1
                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read
                            If IsDBNull(reader.Item(0)) = True Then
                                DataGridView3.Rows(i).Cells(1).Value = 0
                            Else

                                DataGridView3.Rows(i).Cells(1).Value = reader.Item(0)

                            End If
                        End While
                        reader.Close()
                    Next
                End If

            End If
            ' The label is reset first, so it shows no stale figure when DataGridView3 has no
            ' rows.
            Label57.Text = "Item Stock : "
            If DataGridView3.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader.Item(0)
                        DataGridView3.CurrentRow.Cells(1).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
            End If
        End If
        stopkey(sender, e)

    End Sub
End Class
