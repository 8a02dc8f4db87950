' Handles the keys and text changes of a credit-note form's product, MRP, sale rate and quantity
' boxes, taking an item from a typed search to priced fields. Typing in txtproductname lists
' matching rows from the productname table in DataGridView3 or DataGridView4posgride, depending on
' CheckBox3, and shows the item's stock summed from stockentry. Enter copies the current
' DataGridView3 row into the rate fields. It then either opens the batch grid, when stockentry
' counts more than one batch, or fills batch, MRP, sale rate and tax from stockentry and moves
' focus to the box named by stopcursor. Later keys walk the cursor from MRP to sale rate to
' quantity, and each sale rate change recomputes the amount and net rate through stripcal. Every
' lookup shares the form-level cmd and reader, so each reader is closed before the command is
' replaced and run again.
Imports System.Data.OleDb


Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape returns to txtmobileno, F2 runs productsalesingle and leaves barcode billing, F10
    ''' runs partyanditemsaledet, F9 and F6 only tick CheckBox4 and chkbarcodebill, and F3 and Down
    ''' are handled at the end; Enter does the product lookup.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtmobileno.Select()
        ElseIf e.KeyCode = Keys.F2 Then
            Call productsalesingle()
            chkbarcodebill.Checked = False
            txtbatchno.Show()
        ElseIf e.KeyCode = Keys.F10 Then
            partyanditemsaledet()
        ElseIf e.KeyCode = Keys.F9 Then
            CheckBox4.Checked = True
        ElseIf e.KeyCode = Keys.F6 Then
            chkbarcodebill.Checked = True
        ElseIf e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Select Product Name -->")
                txtproductname.Select()
            Else
                ' In barcode billing, barcodebillset takes over the Enter and none of the grid or
                ' stockentry lookups below run.
                If chkbarcodebill.Checked = True Then
                    Call barcodebillset()
                Else

                    If DataGridView3.Rows.Count > 0 Then
                        ' Cells are read by position from DataGridView3 as TextBox5_TextChanged
                        ' fills it: 0 is the name, 3 is p.SaleRate, 5 is p.saletax and 8 is the
                        ' literal 0 that handler adds, so MRP starts at 0 until stockentry
                        ' overwrites it.
                        txtproductname.Text = CStr(DataGridView3.CurrentRow.Cells(0).Value)
                        txtsalerate.Text = CStr(DataGridView3.CurrentRow.Cells(3).Value)
                        txtmrp.Text = CStr(DataGridView3.CurrentRow.Cells(8).Value)
                        txttaxper.Text = CStr(DataGridView3.CurrentRow.Cells(5).Value)

                        ' count(s.batchno) counts only stockentry rows with a non-null batch
                        ' number for a product that also exists in productname, so a product with
                        ' three batches gives 3 and takes the batch picker path below.
                        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", txtproductname.Text)

                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' The count query returns one row, so this loop body runs once and
                            ' both of its branches end with Exit Sub.
                            If reader.Item(0) > 1 Then
                                GroupBox7batchdetails.Show()
                                DataGridView4posgride.Show()

                                DataGridView4batch.Show()
                                DataGridView4batch.Rows.Clear()
                                ' The count reader is closed before cmd is replaced, because the
                                ' batch query reuses the same reader field on the same connection.
                                reader.Close()

                                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                                cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    ' Batch grid columns follow the query order: batch, stock,
                                    ' MRP, sale rate, purchase rate, trade rate, scheme, expiry.
                                    DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                                End While
                                reader.Close()

                                DataGridView4posgride.Hide()
                                GroupBox7itemgride.Hide()


                                ' Focus goes to the batch grid so the user picks a batch there;
                                ' the rate fields keep the values copied from DataGridView3.
                                DataGridView4batch.Select()
                                Exit Sub

                            Else
                                reader.Close()
                                ' With at most one counted batch, this reads that stock row's
                                ' batch, MRP, sale rate and the product's tax; if no stockentry
                                ' row matches, the loop is skipped and the fields keep the
                                ' DataGridView3 values.
                                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.saletax from stockentry s,productname p  where s.productname=p.productname and s.productname=?", cnt)
                                cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    ' A null batch number shows "-" and leaves MRP, sale rate and
                                    ' tax as copied from the grid.
                                    If IsDBNull(reader.Item(0)) Then
                                        txtbatchno.Text = "-"
                                    Else
                                        txtbatchno.Text = reader.Item(0)

                                        ' The header text of column 3 in DataGridView1sale chooses
                                        ' the selling price: "MRP" prices the item at MRP, "SALE"
                                        ' at the stock sale rate.
                                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                            txtmrp.Text = reader.Item(1)
                                            salerateitem = CDec(txtmrp.Text)

                                            txtsalerate.Text = CStr(txtmrp.Text)
                                            txttaxper.Text = reader.Item(3)
                                        End If
                                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then

                                            salerateitem = CDec(reader.Item(2))
                                            txtsalerate.Text = CStr(reader.Item(2))
                                            txttaxper.Text = reader.Item(3)
                                            txtmrp.Text = reader.Item(1)

                                        End If

                                        ' With incusiverate = 1 the tax part is taken out of the
                                        ' chosen rate: 118 at 18% gives 118 - 118*18/118 = 100.00.
                                        If incusiverate = 1 Then
                                            txtsalerate.Text = CStr(Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2))
                                        End If

                                        ' A zero sale rate is marked yellow so it stands out. Both
                                        ' this branch and the next move focus to the box named by
                                        ' stopcursor ("MRP", "SALE" or "QTY") and stop there.
                                        If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                                            txtsalerate.BackColor = Color.Yellow
                                            If stopcursor = "MRP" Then
                                                txtmrp.Select()
                                                txtproductname.BackColor = Color.White
                                                txtmrp.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If
                                            If stopcursor = "SALE" Then
                                                txtsalerate.Select()
                                                txtproductname.BackColor = Color.White
                                                txtsalerate.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If
                                            If stopcursor = "QTY" Then
                                                txtqty.Select()
                                                txtproductname.BackColor = Color.White
                                                txtqty.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If

                                        Else
                                            ' A non-zero rate clears the sale rate highlight and
                                            ' marks quantity as the next field.
                                            txtsalerate.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            If stopcursor = "MRP" Then
                                                txtmrp.Select()

                                                txtproductname.BackColor = Color.White
                                                txtmrp.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If
                                            If stopcursor = "SALE" Then
                                                txtsalerate.Select()
                                                txtproductname.BackColor = Color.White
                                                txtsalerate.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If
                                            If stopcursor = "QTY" Then
                                                txtqty.Select()
                                                txtproductname.BackColor = Color.White
                                                txtqty.BackColor = Color.Yellow
                                                reader.Close()
                                                Exit Sub
                                            End If

                                        End If
                                    End If

                                End While
                                ' Reached when no stock row matched or stopcursor held none of the
                                ' three names; focus then stays where it was.
                                reader.Close()
                                Exit Sub

                            End If
                        End While
                        ' Lists earlier sales of this product to the party in txtname from
                        ' salewhosaledetail, showing quantity as sold plus free, so 10 sold and 2
                        ' free reads "10+2".
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        DataGridView1.Show()
                        DataGridView1.Rows.Clear()
                        cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5))
                        End While
                        reader.Close()


                        txtbatchno.Select()
                    Else
                        ' With nothing in DataGridView3 the rates are zeroed and focus goes to the
                        ' batch box so the item can be keyed by hand.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        txtmrp.Text = 0
                        txtsalerate.Text = 0
                        txttaxper.Text = 0
                        txtbatchno.Select()
                        Exit Sub

                    End If

                End If
            End If
        ElseIf e.KeyCode = Keys.F3 Then
            ' The product entry form is made an owned form, so Windows Forms keeps it in front of
            ' this form and closes it with this form.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

        ElseIf e.KeyCode = Keys.Down Then
            ' Down moves focus into whichever result grid CheckBox3 selects, or keeps it in the
            ' text box when that grid has no rows.
            If CheckBox3.Checked = True Then
                If DataGridView3.Rows.Count > 0 Then
                    DataGridView3.Select()
                Else
                    txtproductname.Select()
                End If
            ElseIf CheckBox3.Checked = False Then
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
    ''' KeyPress fires before the typed character reaches Text, so each search uses the text without
    ''' the current key: pressing B after "A" searches for "A%".
    ''' </summary>
    Private Sub txtproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtproductname.KeyPress

        ' chkitemsearchtype turns on a prefix search chosen by cmbitemsearch on product name,
        ' barcode or group; the first result row becomes current.
        If chkitemsearchtype.Checked = True Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            If cmbitemsearch.Text = "ITEM" Then
                Dim productquery = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter(productquery, cnt)
                ' A trailing % makes this a prefix match: "PAR" becomes "PAR%" and lists names
                ' starting with PAR, in name order.
                da.SelectCommand.Parameters.AddWithValue("@search", txtproductname.Text & "%")
                Dim builder As New OleDbCommandBuilder(da)
                da.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
            If cmbitemsearch.Text = "BARCODE" Then
                Dim productquery = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.barcodeno like ? order by p.productname asc"
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter(productquery, cnt)
                da.SelectCommand.Parameters.AddWithValue("@search", txtproductname.Text & "%")
                Dim builder As New OleDbCommandBuilder(da)
                da.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If

            If cmbitemsearch.Text = "GROUP" Then
                Dim productquery = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.groupname like ? order by p.productname asc"
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter(productquery, cnt)
                da.SelectCommand.Parameters.AddWithValue("@search", txtproductname.Text & "%")
                Dim builder As New OleDbCommandBuilder(da)
                da.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
        End If

        ' With CheckBox3 unchecked this block runs after the one above and rebinds
        ' DataGridView4posgride to a name-prefix search, replacing any barcode or group result.
        If CheckBox3.Checked = False Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            likeproduct = 1
            If likeproduct = 0 Then
                Dim productquery1 = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter(productquery1, cnt)
                da.SelectCommand.Parameters.AddWithValue("@search", "%" & txtproductname.Text & "%")
                Dim builder As New OleDbCommandBuilder(da)
                da.Fill(ds, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            Else
                ' Same name-prefix query as the ITEM search; PurRate is returned as a constant 0.
                Dim productquery = "select p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter(productquery, cnt)
                da.SelectCommand.Parameters.AddWithValue("@search", txtproductname.Text & "%")
                Dim builder As New OleDbCommandBuilder(da)
                da.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                End If

            End If

            ' Stock for the current row is the sum of totalstock over all its stockentry rows; a
            ' product with no stock rows sums to null and is shown as 0.
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))

                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        Label57.Text = "Item Stock : " & 0

                    Else
                        Label57.Text = "Item Stock : " & reader.Item(0)
                        ' The summed stock is written into the Qty column (cell 1) of the bound
                        ' row, so the grid shows stock, not the productname Qty value.
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader.Item(0)

                    End If
                End While
                reader.Close()
            End If

        End If
        Call connection.stopkey(sender, e)

    End Sub

    Private Sub txtproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyUp

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting


    End Sub

    ''' <summary>
    ''' Each text change unticks CheckBox4 and hides GroupBox4. When CheckBox3 is ticked,
    ''' DataGridView3 is refilled, except in barcode billing, where the existing rows are kept.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        CheckBox4.Checked = False
        Me.GroupBox4.Hide()


        If CheckBox3.Checked = True Then
            If chkbarcodebill.Checked = False Then
                DataGridView3.Rows.Clear()
                DataGridView3.Show()

                DataGridView4posgride.Hide()

                ' The shared reader is closed first so the new ExecuteReader does not run while an
                ' earlier reader is still open.
                reader.Close()
                cmd = New OleDbCommand("select distinct P.productname,0,P.groupname,p.SaleRate,0,P.saletax,p.packqty,p.unitname,p.barcodeno from productname P where P.productname like ? order by P.productname asc", cnt)
                cmd.Parameters.AddWithValue("@search", txtproductname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Column 2 joins group and barcode as "group - barcode"; cells 1, 4 and 8
                    ' start as 0, and the stock cell is filled below.
                    DataGridView3.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & " - " & reader.Item(8), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), 0)
                End While
                reader.Close()
                ' With realstock = 1 each listed product gets its own stock sum query, so 50
                ' matching names mean 50 more queries on every keystroke.
                If realstock = 1 Then

                    For i = 0 To DataGridView3.Rows.Count - 1
                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView3.Rows(i).Cells(0).Value))

                        reader = cmd.ExecuteReader
                        While reader.Read
                            If IsDBNull(reader.Item(0)) Then
                                DataGridView3.Rows(i).Cells(1).Value = 0
                            Else

                                DataGridView3.Rows(i).Cells(1).Value = reader.Item(0)
                            End If
                        End While
                        reader.Close()
                    Next
                End If
            Else
            End If

            ' The label is reset, then shows the stock of the current row. This also runs in
            ' barcode billing, where the grid was not refilled.
            Label57.Text = "Item Stock : "
            If DataGridView3.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))

                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        Label57.Text = "Item Stock : " & 0

                    Else
                        Label57.Text = "Item Stock : " & reader.Item(0)
                        DataGridView3.CurrentRow.Cells(1).Value = reader.Item(0)

                    End If
                End While
                reader.Close()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enter on MRP moves to the sale rate; other keys do nothing here.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        Else

        End If
    End Sub

    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress

        ' Only digits (codes 48 to 57), backspace (8) and the decimal point (46) reach the box;
        ' every other character is swallowed.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        'allow only one decimal point
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            ' A second point is refused, so "12.5" cannot become "12.5.".
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Editing MRP hides the lookup grid and its group box so they do not cover the entry fields.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()

    End Sub
    Private Sub TextBox8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown


        ' Space takes the tax out of an inclusive sale rate: 236 at 18% becomes 236 - 236*18/118 =
        ' 200.00, and the typed 236 is kept in lblacualrate. The space itself never reaches the
        ' box because txtsalerate_KeyPress swallows it.
        If e.KeyCode = Keys.Space Then

            ' A zero tax is refused with a message and focus moves to the tax box, so the rate is
            ' left unchanged.
            If Val(txttaxper.Text) = 0 Then
                MsgBox("<-- Please Tax % -->")
                txttaxper.Select()
                Exit Sub
            End If

            lblacualrate.Text = txtsalerate.Text
            txtsalerate.Text = CStr(Math.Round(Val(txtsalerate.Text) - Val(Val(txtsalerate.Text) * Val(txttaxper.Text) / (100 + Val(txttaxper.Text))), 2))
        End If

        If e.KeyCode = Keys.Enter Then
            ' ComboBox1 set to "N" clears the tax before moving on.
            If ComboBox1.Text = "N" Then
                txttaxper.Text = 0
            End If
            ' With casebox = 1 the next field is the case name and the quantity step is skipped
            ' for now.
            If casebox = 1 Then
                DataGridView3.Hide()

                txtcasename.BackColor = Color.Yellow
                txtsalerate.BackColor = Color.White
                txtcasename.Select()

                Exit Sub
            End If

            DataGridView3.Hide()
            txtsalerate.BackColor = Color.White
            txtqty.BackColor = Color.Yellow
            txtqty.Select()


        Else

        End If

    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress

        ' Same filter as txtmrp_KeyPress: digits, backspace and one decimal point only.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        'allow only one decimal point
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Every change to the sale rate recomputes the totals, including changes made by code during
    ''' lookup and by the Space tax strip.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()

        stripcal()
    End Sub

    ''' <summary>
    ''' Calls amountcal first, then amount = rate × qty rounded to 2 places. The label shows the
    ''' rate after percent and flat discount plus tax on that: rate 100, 10%, flat 5, tax 18 gives
    ''' 85 + 15.3 = 100.3. Val treats an empty box as 0.
    ''' </summary>
    Sub stripcal()
        Call amountcal()
        Label96.Show()
        Dim amt1 As Decimal
        amt1 = Val(txtsalerate.Text) * Val(txtqty.Text)

        txtamount.Text = CStr(Math.Round(Val(amt1), 2))


        ' disamt1 and netsalerate1 are form-level fields, so their last values stay set after this
        ' call.
        disamt1 = Val(txtsalerate.Text) * Val(txtdisper.Text) / 100
        netsalerate1 = (Val(txtsalerate.Text) - Val((Convert.ToDecimal(disamt1) + Val(txtdisamt.Text)))) * Val(txttaxper.Text) / 100
        Label96.Text = "Net Sale Rate:." & (Val(txtsalerate.Text) - Val((Convert.ToDecimal(disamt1) + Val(txtdisamt.Text)))) + Convert.ToDecimal(netsalerate1)




    End Sub

    Private Sub TextBox9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With freeqty = 1 Enter on quantity goes to the free quantity box first; otherwise it
            ' goes straight to discount percent.
            If freeqty = 1 Then
                txtfreeqty.BackColor = Color.Yellow
                txtqty.BackColor = Color.White
                txtfreeqty.Select()
                Exit Sub
            End If
            txtqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            ' End on the quantity box runs middlecal.
            Call middlecal()
        End If

    End Sub


End Class
