' Handles the keys and text changes of the product name and MRP boxes on a wholesale sale form. As
' the user types, it fills a product list from the productname table by prefix match. Enter takes
' the chosen row, applies any discount plan valid on the entry date, and checks how many stock
' batches exist. With several batches it opens a batch grid; otherwise it loads the single batch's
' rates and shows earlier sales of the item to the same account. All database calls share the
' form's cmd, reader and cnt, and the code closes reader before each new command reuses it.
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key routing for the product box: Delete clears it, Escape returns to the mobile number, F2
    ''' runs productsalesingle and leaves barcode billing, F10 runs partyanditemsaledet, F9 checks
    ''' CheckBox4 and F6 switches barcode billing on.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = (Keys.Delete) Then
            txtproductname.Text = ""
            txtproductname.Select()
        End If
        If e.KeyCode = (Keys.Escape) Then
            txtmobileno.Select()
        ElseIf e.KeyCode = (Keys.F2) Then
            productsalesingle()
            chkbarcodebill.Checked = False
            txtbatchno.Show()
        ElseIf e.KeyCode = (Keys.F10) Then
            partyanditemsaledet()
        ElseIf e.KeyCode = (Keys.F9) Then
            CheckBox4.Checked = True
        ElseIf e.KeyCode = (Keys.F6) Then
            chkbarcodebill.Checked = True
        ElseIf e.KeyCode = (Keys.Enter) Then
            ' An empty name shows a warning and keeps focus here, so nothing below runs without a
            ' product.
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Select Product Name -->", , )
                txtproductname.Select()
            Else
                ' In barcode billing the Enter key is handed entirely to barcodebillset, and the
                ' grid lookup below is skipped.
                If chkbarcodebill.Checked Then
                    barcodebillset()
                Else
                    ' Cell indexes follow the column order that TextBox5_TextChanged builds: 0
                    ' name, 3 sale rate, 5 tax and 8 MRP. These values are provisional and may be
                    ' overwritten by the batch rates below.
                    If DataGridView3.Rows.Count > 0 Then
                        txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
                        txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value
                        txtmrp.Text = DataGridView3.CurrentRow.Cells(8).Value
                        txttaxper.Text = DataGridView3.CurrentRow.Cells(5).Value
                        ' Discount fields are reset first so that a product with no current plan
                        ' does not keep the previous item's discount.
                        txtdisper.Text = 0 : txtdisamt.Text = 0
                        Try
                            ' Only plan rows with a non-zero productcode are read, and both date
                            ' bounds are inclusive. Every matching row overwrites the fields, so
                            ' with overlapping plans the last row read wins. For example, a plan
                            ' running from the 1st to the 31st at 5% gives disper 5 for an entry
                            ' dated the 15th.
                            cmd = New OleDbCommand("select disper,disamt,fromdate,todate from productdiscountplan where productname=? and productcode <> 0", cnt)
                            cmd.Parameters.AddWithValue("?", txtproductname.Text)
                            reader = cmd.ExecuteReader
                            Do While reader.Read()
                                Dim start_dt As Date = reader(2)
                                Dim end_dt As Date = reader(3)

                                ' The entry date uses .Date, so the picker's time of day plays no
                                ' part in the comparison.
                                If DateTimePicker3entry.Value.Date >= start_dt And DateTimePicker3entry.Value.Date <= end_dt Then
                                    txtdisper.Text = reader(0)
                                    txtdisamt.Text = reader(1)
                                End If
                            Loop
                            reader.Close()
                        Catch ex As Exception
                            If reader IsNot Nothing Then reader.Close()
                            MsgBox(ex.Message)
                        End Try
                        ' The join with productname means batches are only counted for names that
                        ' also exist in the product master. The query returns a single count row.
                        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read()
                            ' More than one batch opens the batch chooser grid filled with every
                            ' stockentry row for the name, moves focus there and leaves the
                            ' handler, so none of the rate loading below happens on this path.
                            If reader(0) > 1 Then
                                GroupBox7batchdetails.Show()
                                DataGridView4posgride.Show()
                                DataGridView4batch.Show()
                                DataGridView4batch.Rows.Clear()
                                ' The count reader must be closed before the same reader variable
                                ' is reused for the batch list.
                                reader.Close()
                                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                                reader = cmd.ExecuteReader
                                Do While reader.Read
                                    DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                                Loop
                                reader.Close()
                                DataGridView4posgride.Hide()
                                GroupBox7itemgride.Hide()
                                DataGridView4batch.Select()
                                Exit Sub
                            End If
                            ' Zero or one batch: the count reader is closed here and the batch row
                            ' itself is read.
                            reader.Close()

                            cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.saletax from stockentry s,productname p  where s.productname=p.productname and s.productname=?", cnt)
                            cmd.Parameters.AddWithValue("?", txtproductname.Text)
                            reader = cmd.ExecuteReader
                            Do While reader.Read()
                                ' A null batch number shows "-" and leaves the rates taken from
                                ' the product grid unchanged.
                                If IsDBNull(reader(0)) Then
                                    txtbatchno.Text = "-"
                                Else
                                    txtbatchno.Text = reader(0)
                                    ' The header of column 3 of the sale grid picks the price
                                    ' basis. "MRP" makes the sale rate equal to the batch MRP, and
                                    ' "SALE" uses the batch sale rate. salerateitem keeps that
                                    ' base rate for the inclusive-tax step.
                                    If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                        txtmrp.Text = reader(1)
                                        salerateitem = txtmrp.Text
                                        txtsalerate.Text = txtmrp.Text
                                        txttaxper.Text = reader(3)
                                    End If
                                    If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                        salerateitem = reader(2)
                                        txtsalerate.Text = reader(2)
                                        txttaxper.Text = reader(3)
                                        txtmrp.Text = reader(1)
                                    End If

                                    ' With inclusive rates, tax is taken out of the base rate as
                                    ' rate - rate*tax/(100+tax), rounded to 2 places. For example,
                                    ' 118 at 18% gives 118 - 118*18/118 = 100.
                                    If incusiverate = 1 Then
                                        txtsalerate.Text = Math.Round(Val(salerateitem) - Val(((Val(salerateitem)) * Val(txttaxper.Text)) / Val((100 + Val(txttaxper.Text)))), 2)
                                    End If
                                    ' A zero rate is recognised only by these three exact strings
                                    ' and is flagged yellow. stopcursor then picks which box gets
                                    ' focus and highlight. Each of the three branches closes the
                                    ' reader and exits, which skips the purchase history below.
                                    If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                                        txtsalerate.BackColor = Color.Yellow
                                        If stopcursor = "MRP" Then
                                            txtmrp.Select()
                                            txtproductname.BackColor = Color.White
                                            txtmrp.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        ElseIf stopcursor = "SALE" Then
                                            txtsalerate.Select()
                                            txtproductname.BackColor = Color.White
                                            txtsalerate.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        ElseIf stopcursor = "QTY" Then
                                            txtqty.Select()
                                            txtproductname.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        End If
                                    Else
                                        ' A non-zero rate clears the sale-rate warning and
                                        ' highlights quantity before the same stopcursor routing.
                                        ' If stopcursor matches none of the three values, the code
                                        ' falls through to the history display.
                                        txtsalerate.BackColor = Color.White
                                        txtqty.BackColor = Color.Yellow
                                        If stopcursor = "MRP" Then
                                            txtmrp.Select()
                                            txtproductname.BackColor = Color.White
                                            txtmrp.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        ElseIf stopcursor = "SALE" Then
                                            txtsalerate.Select()
                                            txtproductname.BackColor = Color.White
                                            txtsalerate.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        ElseIf stopcursor = "QTY" Then
                                            txtqty.Select()
                                            txtproductname.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            reader.Close()
                                            Exit Sub
                                        End If
                                    End If

                                End If
                            Loop
                            reader.Close()
                            ' Exit Do leaves the outer count loop after its first row, so that
                            ' loop body runs at most once.
                            Exit Do
                        Loop
                        ' Reached when no stopcursor branch exited: for a null batch number, no
                        ' batch row, or an unmatched stopcursor. The product list is hidden and
                        ' past sales of this product to the account in txtname are shown, with
                        ' quantity and free goods joined as, for example, "10+2".
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        DataGridView1.Show() : DataGridView1.Rows.Clear()
                        cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
                        cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1.Rows.Add(reader(0), reader(1), reader(2) & "+" & reader(3), reader(4), reader(5))
                        Loop
                        reader.Close()
                        txtbatchno.Select()
                    Else
                        ' If the product grid is empty, the rates are zeroed and focus goes to the
                        ' batch number so the user can still continue.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        txtmrp.Text = 0
                        txtsalerate.Text = 0
                        txttaxper.Text = 0
                        txtbatchno.Select()
                    End If
                End If
            End If
        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 opens the product entry form as an owned form of this one.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        ElseIf e.KeyCode = Keys.Down Then
            ' Down moves focus into whichever list CheckBox3 makes active: DataGridView3 when it
            ' is checked, and the POS grid when it is not. An empty list keeps focus in the name
            ' box.
            If CheckBox3.Checked = True Then
                If DataGridView3.Rows.Count > 0 Then
                    DataGridView3.Select()
                Else
                    txtproductname.Select()
                End If
            End If
            If CheckBox3.Checked = False Then
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.Select()
                Else
                    txtproductname.Select()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' KeyPress fires before the typed character reaches Text, so these searches filter on the text
    ''' as it stood before this key.
    ''' </summary>
    Private Sub txtproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtproductname.KeyPress
        ' When chkitemsearchtype is checked, cmbitemsearch chooses which column is prefix-matched:
        ' ITEM matches the name, BARCODE the barcode and GROUP the group. The result is bound as
        ' the POS grid's DataSource, and PurRate is always returned as 0.
        If chkitemsearchtype.Checked = True Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            If cmbitemsearch.Text = "ITEM" Then
                Dim ds As New DataSet
                Dim sql As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim dataadapt = New OleDb.OleDbDataAdapter(sql, cnt)
                ' Appending % after the text makes this a starts-with match. For example, "PAR"
                ' finds "PARACETAMOL" but not "SUPARI".
                dataadapt.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb = New OleDbCommandBuilder(dataadapt)
                dataadapt.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                If DataGridView4posgride.Rows.Count > 0 Then
                    ' Making the first row current lets Enter and Down act on the top match
                    ' without the user clicking.
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
            If cmbitemsearch.Text = "BARCODE" Then
                Dim ds As New DataSet
                Dim sql As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.barcodeno like ? order by p.productname asc"
                Dim dataadapt = New OleDb.OleDbDataAdapter(sql, cnt)
                dataadapt.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb = New OleDbCommandBuilder(dataadapt)
                dataadapt.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
            If cmbitemsearch.Text = "GROUP" Then
                Dim ds As New DataSet
                Dim sql As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.groupname like ? order by p.productname asc"
                Dim dataadapt = New OleDb.OleDbDataAdapter(sql, cnt)
                dataadapt.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb = New OleDbCommandBuilder(dataadapt)
                dataadapt.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
        End If
        ' With CheckBox3 unchecked, the POS grid is filled again by name prefix. This also runs
        ' after the typed search above, whose result it replaces when both boxes are set that way.
        If CheckBox3.Checked = False Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            likeproduct = 1
            If likeproduct = 0 Then    'wild card like
                Dim ds As New DataSet
                Dim sql As String = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim dataadapt = New OleDb.OleDbDataAdapter(sql, cnt)
                dataadapt.SelectCommand.Parameters.AddWithValue("?", "%" & txtproductname.Text & "%")
                Dim cb = New OleDbCommandBuilder(dataadapt)
                dataadapt.Fill(ds, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            Else
                ' This branch binds the name-prefix result as the grid's DataSource and widens the
                ' name column to 300.
                Dim ds As New DataSet
                Dim sql As String = "select p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim dataadapt = New OleDb.OleDbDataAdapter(sql, cnt)
                dataadapt.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb = New OleDbCommandBuilder(dataadapt)
                dataadapt.Fill(ds, "productlistpos")
                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
            End If
            ' The stock shown for the current row is the sum of totalstock over all its batches.
            ' That sum is written to both the label and the grid's Qty cell. A product with no
            ' stock rows gives a null sum, so the label shows 0 and the Qty cell is left as
            ' loaded.
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    If IsDBNull(reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader(0)
                    End If
                Loop
                reader.Close()
            End If
        End If

        stopkey(sender, e)
    End Sub

    Private Sub txtproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyUp

    End Sub
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting

    End Sub

    ''' <summary>
    ''' Any edit to the name first clears CheckBox4 and hides GroupBox4. With CheckBox3 checked and
    ''' barcode billing off, DataGridView3 is rebuilt from the product master by name prefix.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        CheckBox4.Checked = False
        GroupBox4.Hide()
        If CheckBox3.Checked = True Then
            If chkbarcodebill.Checked = False Then
                DataGridView3.Rows.Clear()
                DataGridView3.Show()
                DataGridView4posgride.Hide()
                GroupBox7item.Show()
                ' Any reader left open is closed before the new command runs on the shared
                ' connection.
                reader.Close()
                cmd = New OleDbCommand("select distinct P.productname,0,P.groupname,p.SaleRate,0,P.saletax,p.packqty,p.unitname,p.barcodeno from productname P where P.productname like ? order by P.productname asc", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Columns added are: name, stock placeholder 0, "group - barcode", sale rate,
                    ' 0, tax, pack qty, unit, and MRP placeholder 0. The Enter handler reads these
                    ' cells by index.
                    DataGridView3.Rows.Add(reader(0), reader(1), reader(2) & " - " & reader(8), reader(3), reader(4), reader(5), reader(6), reader(7), 0)
                Loop
                reader.Close()
                ' With realstock set, each listed row gets its total stock and batch rates, using
                ' two queries per row. This grows with the number of matches.
                If realstock = 1 Then
                    Dim i As Integer
                    For i = 0 To DataGridView3.Rows.Count - 1
                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read()
                            If IsDBNull(reader(0)) Then
                                DataGridView3.Rows(i).Cells(1).Value = 0
                            Else
                                DataGridView3.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()

                        cmd = New OleDbCommand("select mrprate,salerate,purrate  from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        ' Every batch row overwrites cells 3, 4 and 8, so the last batch read
                        ' supplies sale, purchase and MRP rates. A null MRP zeroes all three.
                        Do While reader.Read()
                            If IsDBNull(reader(0)) Then
                                DataGridView3.Rows(i).Cells(3).Value = 0
                                DataGridView3.Rows(i).Cells(4).Value = 0
                                DataGridView3.Rows(i).Cells(8).Value = 0
                            Else
                                DataGridView3.Rows(i).Cells(3).Value = reader(1)
                                DataGridView3.Rows(i).Cells(4).Value = reader(2)
                                DataGridView3.Rows(i).Cells(8).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    Next
                End If
            End If
            ' The label is reset and then refilled for the current row. This part also runs in
            ' barcode mode, where DataGridView3 keeps its earlier rows.
            Label57.Text = "Item Stock : "
            If DataGridView3.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    If IsDBNull(reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView3.CurrentRow.Cells(1).Value = reader(0)
                    End If
                Loop
                reader.Close()
            End If
        End If
    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown

        ' Enter in MRP moves on to the sale rate box.
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        End If

    End Sub
    ''' <summary>
    ''' Allows digits (codes 48–57), backspace (8) and one decimal point (46), and suppresses every
    ''' other typed key. Text that is pasted in does not pass through KeyPress.
    ''' </summary>
    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else
            If ((Not Asc(e.KeyChar) = 8) And (Not Asc(e.KeyChar) = 46)) Then
                e.Handled = True

            End If
        End If
        ' A second point is rejected: with "12.5" already entered, typing "." is ignored.
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Editing the MRP hides both product lists so they do not cover the entry fields.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
    End Sub

End Class
