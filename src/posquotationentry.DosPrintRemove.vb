' Builds a quotation line by line on the form and writes it to report tables. middilecal prices
' the current item, adds it as a grid row and adds its gross, discount and tax to the footer
' totals. Button12edit removes the selected row, deleting its salepos record and subtracting the
' same amounts. Button12 empties reporta and writes reporsale rows from the grid, joined to the
' unit list in DataGridView1. These handlers share the grid's column positions and the form-level
' cmd, reader and cnt, so cnt must be open before either database handler runs.
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prices the item in the input boxes and appends it to the sale grid. Example: rate 100, qty
    ''' 2, discount 10%, flat discount 5 and txttaxper 12 give a = 20, c = 25, taxable 175, tax 21
    ''' and row net 200 - 25 + 21 = 196.
    ''' </summary>
    Public Sub middilecal()
        ' Turns a label such as "GST12%" into its number before the value is stored in column 6.
        ' Any other text is kept unchanged. The tax amount itself is computed from txttaxper, not
        ' from this box.
        If cmbtaxper.Text = "GST0%" Then
            cmbtaxper.Text = 0
        End If
        If cmbtaxper.Text = "GST5%" Then
            cmbtaxper.Text = 5
        End If
        If cmbtaxper.Text = "GST12%" Then
            cmbtaxper.Text = 12
        End If
        If cmbtaxper.Text = "GST18%" Then
            cmbtaxper.Text = 18
        End If
        If cmbtaxper.Text = "GST28%" Then
            cmbtaxper.Text = 28
        End If
        '/////////////////D////C////
        a = Val(txtrate.Text) * Val(txtqty.Text) * Val(txtdisper.Text) / 100
        ' The flat discount adds to the percentage discount, so c is the whole discount for the
        ' line.
        b = Val(txtdisamt.Text)
        c = Val(a + b)
        '/////D-C//////////
        taxrate = Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c)
        txttaxamt.Text = Convert.ToDouble(taxrate) * Val(txttaxper.Text) / 100

        txtqty.BackColor = Color.Yellow

        ' Each new row gets the next sequence number in column 17. Button12edit uses that number
        ' with the invoice number to delete the matching salepos record.
        maxnodecimal = Val(txtmaxno.Text) + 1

        ' An empty or "0" unit falls back to RichTextBox2. The unit is reset to 0 below, so the
        ' next item falls back again unless a unit is typed.
        If TextBox1.Text = "0" Or TextBox1.Text = "" Then
            TextBox1.Text = RichTextBox2.Text
        Else
            TextBox1.Text = TextBox1.Text
        End If
        ' Column order is 0 product, 1 rate, 2 qty, 3 gross, 4 disc%, 5 disc amount, 6 tax%, 7
        ' unit, 8 date, 9 invoice, 10 pno, 11 discount, 12 net, 13 barcode, 14 tax, 15 hsn, 16
        ' zero, 17 seq no, 18 mrp. Button12edit and Button12 read cells by these indexes, so the
        ' order must not change.
        DataGridView1saleentry.Rows.Add(cmbproductname.Text, txtrate.Text, txtqty.Text, Val(txtrate.Text) * Val(txtqty.Text), txtdisper.Text, txtdisamt.Text, cmbtaxper.Text, TextBox1.Text, DateTimePicker1.Text, txtinvno.Text, txtpno.Text, Val(c), Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c) + Val(txttaxamt.Text), txtbcode.Text, txttaxamt.Text, txthsn.Text, 0, maxnodecimal, txtmrprate.Text)
        txtbillamt.Text = Val(txtbillamt.Text) + Val(txtrate.Text) * Val(txtqty.Text)
        txtproductdis.Text = Val(txtproductdis.Text) + Val(c)
        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(txttaxamt.Text)
        ' Net is recomputed from the three running totals: gross plus tax minus discount.
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) - Val(txtproductdis.Text))
        ' Displayed stock drops by the quantity. Button12edit adds it back when the row is
        ' removed.
        txtbcodestock.Text = Val(txtbcodestock.Text) - Val(txtqty.Text)
        ' Advancing the counter keeps sequence numbers distinct within the invoice.
        txtmaxno.Text = Val(txtmaxno.Text) + 1
        cmbproductname.Text = ""
        txtrate.Text = 0
        txtqty.Text = 0
        txtamount.Text = 0
        txtpno.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        c = Nothing
        txtbcode.Text = 0
        TextBox1.Text = 0
        txttaxamt.Text = 0
        GroupBox2.Hide()
        ComboBox2.Text = " "
        ' The count text is read as a number and increased by one.
        Txtnoofitemsale.Text = Txtnoofitemsale.Text + 1
        ' CheckBox2 chooses whether focus returns to ComboBox2 or to the product box for the next
        ' entry.
        If CheckBox2.Checked = True Then
            ComboBox2.BackColor = Color.GreenYellow
            ComboBox2.Select()
        Else
            cmbproductname.BackColor = Color.GreenYellow
            cmbproductname.Select()
        End If
    End Sub
    Private Sub txtpartydetals_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpartydetals.TextChanged

    End Sub

    Private Sub txtmob1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1.KeyDown
        ' Enter moves focus on to the person box.
        If e.KeyCode = Keys.Enter Then
            cmbperson.Select()
        Else

        End If
    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub Button12edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12edit.Click
        ' Acts only when the product-name cell of the current row is selected. Otherwise only the
        ' zero-bill check below runs.
        If DataGridView1saleentry.CurrentRow.Cells(0).Selected = True Then
            If MsgBox("<--- DO YOU WANT TO REMOVE SELECTED ITEM NAME ---> ", CType(vbInformation + vbYesNo, MsgBoxStyle)) = vbYes Then
                ' Deletes the stored line by invoice number (column 9) and sequence number (column
                ' 17), both set in middilecal.
                cmd = New OleDb.OleDbCommand("delete from salepos where invno=? and maxno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.CurrentRow.Cells(9).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.CurrentRow.Cells(17).Value)
                cmd.ExecuteNonQuery()
                ' Subtracts the values middilecal added for this row, so the footer stays equal to
                ' the sum of the remaining rows.
                txtbillamt.Text = Val(txtbillamt.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(3).Value)
                txtproductdis.Text = Val(txtproductdis.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(11).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) - Val(Val(DataGridView1saleentry.CurrentRow.Cells(14).Value))
                txtnetamt.Text = Val(txtnetamt.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(12).Value)
                ' Puts the removed row's barcode, tax and HSN back into the input boxes.
                txtbcode.Text = DataGridView1saleentry.CurrentRow.Cells(13).Value
                cmbtaxper.Text = DataGridView1saleentry.CurrentRow.Cells(6).Value
                txttaxamt.Text = DataGridView1saleentry.CurrentRow.Cells(14).Value
                txthsn.Text = DataGridView1saleentry.CurrentRow.Cells(15).Value
                txtbcodestock.Text = Val(txtbcodestock.Text) + Val(DataGridView1saleentry.CurrentRow.Cells(2).Value)
                ' The count is taken before the row is removed, so three rows give 2.
                Txtnoofitemsale.Text = DataGridView1saleentry.Rows.Count - 1
                DataGridView1saleentry.Rows.Remove(DataGridView1saleentry.CurrentRow)
            End If
        End If
        ' Once the bill total reads "0", the amount and net boxes are reset to zero.
        If txtbillamt.Text = "0" Then
            txtamount.Text = "0.00"
            txtnetamt.Text = 0
        End If
        If txtbillamt.Text = "0" Then
            txtamount.Text = "0.00"
            txtnetamt.Text = 0
        End If

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Empties reporta before the report rows are written.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Reads the party's address, phone, licence number and GSTIN for every report row.
        cmd = New OleDb.OleDbCommand("select address2,phone1,dlno,GSTIN from accmaster where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
        reader = cmd.ExecuteReader
        add2 = Nothing
        mob1 = Nothing
        dlno = Nothing
        gstno = Nothing
        ' The last matching account wins. With none, the fields stay empty, and a null column
        ' gives an empty string.
        While reader.Read
            add2 = "" & reader.Item(0)
            mob1 = "" & reader.Item(1)
            dlno = "" & reader.Item(2)
            gstno = "" & reader.Item(3)
        End While
        reader.Close()
        ' Handles each sale row in grid order. Its position plus one becomes the serial number.
        For i = 0 To DataGridView1saleentry.Rows.Count - 1
            unitname = DataGridView1saleentry.Rows(i).Cells(7).Value
            'COMMAND To FIND THE PRICE OF PRODUCTS
            cmd = New OleDb.OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(i).Cells(13).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(i).Cells(10).Value)
            reader = cmd.ExecuteReader
            expdate = 0
            mrprate = 0
            ' With no matching stock row, expdate and mrprate stay 0. A null expiry sets both to 0
            ' even if mrp is present.
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    expdate = 0
                    mrprate = 0
                Else
                    expdate = CStr(reader.Item(0))
                    mrprate = CStr(reader.Item(1))
                End If

            End While
            reader.Close()
            'COMMAND TO FIND THE PACKING FROM UNIT//////
            For j = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(j).Cells(0).Value = unitname Then
                    ' Values are bound by position, so this list must stay in the same order as
                    ' the 40 columns of the insert below. netrate is line net over quantity, e.g.
                    ' 196 / 2 = 98. A zero quantity gives 0.
                    Dim values As Object() = {DateTimePicker1.Text, txtinvno.Text, cmbpartyname.Text, txtnetamt.Text, DataGridView1saleentry.Rows(i).Cells(0).Value, DataGridView1saleentry.Rows(i).Cells(1).Value, DataGridView1saleentry.Rows(i).Cells(2).Value, DataGridView1saleentry.Rows(i).Cells(3).Value, txtremarks.Text, DataGridView1saleentry.Rows(i).Cells(4).Value, DataGridView1saleentry.Rows(i).Cells(5).Value, DataGridView1saleentry.Rows(i).Cells(7).Value, txtpartydetals.Text, txtrecamt.Text, i + 1, DataGridView1saleentry.Rows(i).Cells(12).Value, If(Val(DataGridView1saleentry.Rows(i).Cells(2).Value) = 0, 0, Val(DataGridView1saleentry.Rows(i).Cells(12).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value)), cmbperson.Text, Txtnoofitemsale.Text, txtbillamt.Text, txtproductdis.Text, txttaxamtfooter.Text, cmbtransport.Text, cmbvehıcla.Text, add2, mob1, txtonamt.Text, txtper.Text, txtcashdisamt.Text, txtfrieght.Text, DataGridView1saleentry.Rows(i).Cells(13).Value, DataGridView1saleentry.Rows(i).Cells(6).Value, expdate, mfgname, Val(mrprate), dlno, gstno, hsncode, pack, txtroundedoffsale.Text}
                    cmd = New OleDb.OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    For Each value As Object In values
                        ' Each value is passed as a string, so a null cell becomes an empty
                        ' string.
                        cmd.Parameters.AddWithValue("?", "" & value)
                    Next
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next
    End Sub


    Private Sub ComboBox1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Enter adds the typed unit to DataGridView1, the list that Button12 matches sale rows
        ' against.
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Rows.Add(ComboBox1.Text)
            ComboBox1.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button12_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button12.KeyDown

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbserialno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbmobileno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Looks up the account by the typed party name and fills the name, address and mobile
        ' boxes. The last matching row wins, and any error is shown in a message box.
        Try
            cmd = New OleDb.OleDbCommand("select accname,ad1,mob1 from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpartyname.Text = CStr(reader.Item(0))
                txtpartydetals.Text = CStr(reader.Item(1))
                txtmob1.Text = CStr(reader.Item(2))
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
