' Handles keyboard commands on the product-picker grid of the wholesale estimate form. Enter loads
' the chosen product's rate, MRP, tax, stock and any dated discount into the entry fields. It then
' either opens a batch chooser when several stock batches exist, or fills in the single batch and
' moves focus to the box named by stopcursor. Other keys open related forms, and F4 loads the
' product record and its opening stock into the product entry form for update. Clicking a sale
' line recolours each line's tax and name cells after comparing them with the productname table.
' All queries share the form-level cmd, reader and cnt objects, and the code closes each reader
' before it runs the next command.
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keys are tested one after another without Else, so the order matters only for Back and the
    ''' Enter branches, which leave the method early; paths that don't exit all reach the CheckBox4
    ''' test at the end.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        If e.KeyCode = Keys.F10 Then
            partyanditemsaledet()
        End If
        If e.KeyCode = Keys.F2 Then
            productsalesingle()
        End If
        If e.KeyCode = Keys.Menu Then
            AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        If e.KeyCode = Keys.F9 Then
            CheckBox4.Checked = True
        End If
        If e.KeyCode = Keys.F7 Then
            AddOwnedForm(producthistory)
            producthistory.Show()
            ' Column 0 of the picker row is the product name; the history date is copied from the
            ' start date picker on the accountwork form.
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = False
            ' Picker columns used here are 0 name, 1 stock, 3 sale rate, 5 tax percent, 6 text for
            ' Label61, 7 caption for sale grid column 4, and 8 MRP.
            txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
            txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value
            txtmrp.Text = DataGridView3.CurrentRow.Cells(8).Value
            txttaxper.Text = DataGridView3.CurrentRow.Cells(5).Value

            ' Only a value read as exactly "0" is blanked; "0.00" stays as it is.
            If txtsalerate.Text = "0" Then txtsalerate.Text = ""
            If txtmrp.Text = "0" Then txtmrp.Text = ""
            Label61.Text = DataGridView3.CurrentRow.Cells(6).Value
            lblstocktotal.Text = Val(DataGridView3.CurrentRow.Cells(1).Value)
            DataGridView1sale.Columns(4).HeaderText = DataGridView3.CurrentRow.Cells(7).Value
            DataGridView3.Hide()
            txtproductname.BackColor = Color.White
            txtsalerate.BackColor = Color.Yellow
            ' The discount stays at zero when no plan row covers the entry date.
            txtdisper.Text = 0
            txtdisamt.Text = 0
            Dim newdate As Date
            Dim newdate2 As Date
            Try
                ' Every plan row for the product is read, and each row whose fromdate to todate
                ' range contains the entry date overwrites the discount, so when two plans both
                ' cover that date, the one read later sets the values.
                cmd = New OleDb.OleDbCommand("select disper,disamt,fromdate,todate from productdiscountplan where productname=? and productcode <> 0", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    newdate = reader.Item(2)
                    newdate2 = reader.Item(3)
                    ' Only the date part of the entry picker is compared, and both ends of the
                    ' range count as inside.
                    If DateTimePicker3entry.Value.Date >= newdate And DateTimePicker3entry.Value.Date <= newdate2 Then
                        txtdisper.Text = reader.Item(0)
                        txtdisamt.Text = reader.Item(1)
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The join counts stock rows whose product also exists in productname; a count above 1
            ' sends the user to the batch grid.
            cmd = New OleDb.OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' Either branch ends with Exit Sub, so the body runs at most once, for the single
                ' count row.
                If reader.Item(0) > 1 Then
                    GroupBox7batchdetails.Show()
                    DataGridView4posgride.Show()
                    DataGridView4batch.Show()
                    ' The batch grid is cleared so rows from a previously chosen product don't
                    ' remain.
                    DataGridView4batch.Rows.Clear()
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        ' Batch grid cells follow the select order: batch, total stock, MRP, sale
                        ' rate, purchase rate, trade rate, scheme, expiry.
                        Me.DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    Loop
                    reader.Close()
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    ' The method ends with focus on the batch grid and no rate or quantity box
                    ' selected.
                    DataGridView4batch.Select()
                    Exit Sub
                Else
                    ' With negativeqtysetup at 0 the batch box is locked; any other value lets the
                    ' user type a batch.
                    If negativeqtysetup = 0 Then
                        txtbatchno.Enabled = False
                    Else
                        txtbatchno.Enabled = True
                    End If
                    reader.Close()
                    ' Each stockentry row overwrites the batch box in turn; a null batch shows "-"
                    ' and leaves the rates from the picker row.
                    cmd = New OleDb.OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        If IsDBNull(reader(0)) = True Then
                            txtbatchno.Text = "-"
                        Else
                            txtbatchno.Text = reader.Item(0)
                            ' The header text of sale grid column 3 picks the price: "MRP" sells
                            ' at the stock MRP and copies it into the rate and salerateitem, while
                            ' "SALE" uses the stock sale rate and still shows the MRP. Any other
                            ' header keeps the picker's rates.
                            If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                txtmrp.Text = reader.Item(1)
                                salerateitem = txtmrp.Text
                                txtsalerate.Text = txtmrp.Text
                            End If
                            If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                salerateitem = reader.Item(2)
                                txtsalerate.Text = reader.Item(2)
                                txtmrp.Text = reader.Item(1)
                            End If
                        End If
                    Loop
                    reader.Close()
                    ' A zero rate written as "0", "0.0" or "0.00" keeps the rate box yellow;
                    ' otherwise the quantity box turns yellow. Either way, focus goes to the box
                    ' that stopcursor names.
                    If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                        txtsalerate.BackColor = Color.Yellow
                        If stopcursor = "MRP" Then
                            txtmrp.Select()
                            Exit Sub
                        End If
                        If stopcursor = "SALE" Then
                            txtsalerate.Select()
                            Exit Sub
                        End If
                        If stopcursor = "QTY" Then
                            txtqty.Select()
                            Exit Sub
                        End If
                    Else
                        txtsalerate.BackColor = Color.White
                        txtqty.BackColor = Color.Yellow
                        If stopcursor = "MRP" Then
                            txtmrp.Select()
                            Exit Sub
                        End If
                        If stopcursor = "SALE" Then
                            txtsalerate.Select()
                            Exit Sub
                        End If
                        If stopcursor = "QTY" Then
                            txtqty.Select()
                            Exit Sub
                        End If
                    End If
                    ' Reached only when stopcursor names none of MRP, SALE or QTY; no box is
                    ' focused.
                    Exit Sub
                End If
            Loop
            ' Lists earlier sales of this product to the account in txtname, with quantity and
            ' free quantity joined, e.g. 10 and 2 shown as "10+2".
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5))
            Loop
            reader.Close()
            ' The first of MRP, SALE or QTY that stopcursor equals decides which box takes focus.
            If stopcursor = "MRP" Then
                txtmrp.Select()
                Exit Sub
            End If
            If stopcursor = "SALE" Then
                txtsalerate.Select()
                Exit Sub
            End If
            If stopcursor = "QTY" Then
                txtqty.Select()
                Exit Sub
            End If
            ' Only a setting value that matches none of the three names reaches this message.
            If stopcursor <> "QTY" Or stopcursor <> "SALE" Or stopcursor <> "MRP" Then
                MsgBox("< Please Go to Setting or Work for help  and Type Currect Name > SALE,MRP,QTY ")
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.F4 Then
            ' The product entry form opens in update mode only after Yes; the stockentry check
            ' further down runs whatever the answer.
            Dim result As Boolean = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If result = True Then
                Try
                    AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    ' The text "UPDATE.PRODUCT" in lblproductutentrytype sets the entry form's
                    ' mode; the box-pack field on purchaseentry is enabled as well.
                    productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                    purchaseentry.txtboxpack.Enabled = True
                    productnameentry.CheckBox3.Enabled = False
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    productnameentry.Label3.Text = "Hindi Name:"
                    Dim ds1 As New DataSet
                    Dim das1 As OleDb.OleDbDataAdapter
                    Dim dbs1 As OleDb.OleDbCommandBuilder
                    ' Fields are copied by column position, so these indexes follow the
                    ' productname table's column order; positions 19 to 21 are not copied, and
                    ' position 7 also fills txtoldpack.
                    Dim qr1 As String = "select * from productname where productname=?"
                    das1 = New OleDb.OleDbDataAdapter(qr1, cnt)
                    das1.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                    dbs1 = New OleDb.OleDbCommandBuilder(das1)
                    das1.Fill(ds1, "productname")
                    ' If no row matches, Rows(0) throws and the Catch shows the message, and any
                    ' fields set before the failure stay filled.
                    productnameentry.txtserialno.Text = ds1.Tables(0).Rows(0).Item(0)
                    productnameentry.cmbgroup.Text = ds1.Tables(0).Rows(0).Item(1)
                    productnameentry.cmbproductname.Text = ds1.Tables(0).Rows(0).Item(2)
                    productnameentry.txtproductnamedit.Text = ds1.Tables(0).Rows(0).Item(2)
                    productnameentry.txtcompanyname.Text = ds1.Tables(0).Rows(0).Item(3)
                    productnameentry.txtmfg.Text = ds1.Tables(0).Rows(0).Item(4)
                    productnameentry.cmbunit.Text = ds1.Tables(0).Rows(0).Item(5)
                    productnameentry.txtpack1.Text = ds1.Tables(0).Rows(0).Item(6)
                    productnameentry.txtpack2loose.Text = ds1.Tables(0).Rows(0).Item(7)
                    productnameentry.txtoldpack.Text = ds1.Tables(0).Rows(0).Item(7)
                    productnameentry.txthsncode.Text = ds1.Tables(0).Rows(0).Item(8)
                    productnameentry.cmbpurtax.Text = ds1.Tables(0).Rows(0).Item(9)
                    productnameentry.cmbsaletax.Text = ds1.Tables(0).Rows(0).Item(10)
                    productnameentry.cmbmedicine.Text = ds1.Tables(0).Rows(0).Item(11)
                    productnameentry.cmbdays.Text = ds1.Tables(0).Rows(0).Item(12)
                    productnameentry.cmbtime.Text = ds1.Tables(0).Rows(0).Item(13)
                    productnameentry.cnbdose.Text = ds1.Tables(0).Rows(0).Item(14)
                    productnameentry.txtbarcodeno.Text = ds1.Tables(0).Rows(0).Item(15)
                    productnameentry.txtboxqty.Text = ds1.Tables(0).Rows(0).Item(16)
                    productnameentry.txtcomposition.Text = ds1.Tables(0).Rows(0).Item(17)
                    productnameentry.txtminqty.Text = ds1.Tables(0).Rows(0).Item(18)
                    productnameentry.txtsalerate.Text = ds1.Tables(0).Rows(0).Item(22)
                    productnameentry.txtcessper.Text = ds1.Tables(0).Rows(0).Item(23)
                    productnameentry.txtcessamt.Text = ds1.Tables(0).Rows(0).Item(24)
                    productnameentry.txtrackno.Text = ds1.Tables(0).Rows(0).Item(25)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Try
                    productnameentry.CheckBox3.Checked = True
                    productnameentry.GroupBox4.Show()
                    productnameentry.DataGridView1opening.Rows.Clear()
                    ' Opening stock is looked up by the name placed in txtproductnamedit above, so
                    ' this block depends on the first block having reached that line.
                    cmd = New OleDb.OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        productnameentry.DataGridView1opening.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' Any stock row for the product disables the box quantity field on the entry form,
            ' whether or not the update was confirmed.
            cmd = New OleDb.OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read()
                productnameentry.txtboxqty.Enabled = False
            Loop
            reader.Close()
        End If
        ' While CheckBox4 stays checked (F9 or a sale-grid click sets it, Enter clears it), every
        ' key that reaches this point reopens the item group box.
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If
    End Sub

    ''' <summary>
    ''' The checkbox alone decides whether the product picker grid is visible.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            DataGridView3.Show()
        Else
            DataGridView3.Hide()
        End If
    End Sub

    Private Sub Button1_KeyUp(sender As Object, e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Label112 shows the clicked line's product name before every sale line is checked again
    ''' against the product table.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        CheckBox4.Checked = True
        CheckBox4.Show()
        itemcoloursetup()
    End Sub
    ''' <summary>
    ''' Each sale line gets two lookups: the tax in column 7 against productname.saletax, and the
    ''' name in column 0 against the stored name. A mismatch paints the cell red with white text,
    ''' and a match sets it to white with black text.
    ''' </summary>
    Sub itemcoloursetup()
        For i = 0 To DataGridView1sale.Rows.Count - 1
            ' Each lookup has its own Try, so a failing line shows a message and the loop moves on
            ' to the next line.
            Try
                cmd = New OleDb.OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Val turns the cell text into a number, so "18" and "18.00" both match a
                    ' saletax of 18, and an empty cell becomes 0.
                    If reader.Item(0) <> Val(DataGridView1sale.Rows(i).Cells(7).Value) Then
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.Black
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' A name with no productname row returns nothing, so its cell keeps whatever
                ' colours it had before.
                cmd = New OleDb.OleDbCommand("select productname from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' The query already filters on this name, so the cell turns red only when the
                    ' stored name still differs from the cell under the Visual Basic string
                    ' comparison.
                    If reader.Item(0) <> DataGridView1sale.Rows(i).Cells(0).Value Then
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.Black
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
    End Sub
End Class
