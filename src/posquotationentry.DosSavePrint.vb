' Saves the quotation grid and prepares it for printing. The handler first adds up the amount,
' discount and tax columns into the footer boxes. It then empties reporsale and writes one row per
' grid line, filled out with the party's dlno and GSTIN, the product's mfg, packing, HSN code and
' cases, and the batch's expiry and MRP. After calling dosprintsetup, it saves each grid line to
' saleposqtn, updating the row that matches invoice cell 9 and maxno cell 17, or inserting one if
' none matches. All queries share the form's cnt, cmd and reader, so each reader must be closed
' before the next command runs.
Imports System.Data.OleDb

Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lookup results go into form-level variables (dlno, gstno, mfgname, pack, hsncode, noofcase,
    ''' expdate, mrprate) that are reset before each lookup, so one row's values do not carry into
    ''' the next row.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        End If

        ' The totals are reset so that clicking again recomputes them instead of adding to the
        ' previous click's sums.
        txtbillamt.Text = 0
        txtproductdis.Text = 0
        txttaxamtfooter.Text = 0
        Dim i As Integer

        For i = 0 To DataGridView1saleentry.Rows.Count - 1
            ' Each footer box holds its running sum as text, and Val reads it back, so grid cells
            ' of 100 and 250 in column 3 leave txtbillamt as "350". Val gives 0 for text that does
            ' not start with a number.
            txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(i).Cells(3).Value)
            txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(i).Cells(11).Value)
            txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(i).Cells(14).Value)
        Next
        Dim coninsale As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
        coninsale.Open()
        coninsale.Close()
        ' This clears reporsale for every bill, so it holds only the current bill's lines. It runs
        ' before the Try, so an error here does not reach the Catch message box.
        cmd = New OleDbCommand("delete from reporsale", cnt)
        cmd.ExecuteNonQuery()
        Try
            ' OleDb binds "?" parameters by position, not by name, so the order of the
            ' AddWithValue calls must match the order of the placeholders.
            cmd = New OleDbCommand("select dlno,GSTIN from accmaster where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            dlno = Nothing
            gstno = Nothing
            ' If several accounts match, the last one read wins. If none match, dlno and gstno
            ' stay empty, because they are cleared just above.
            While reader.Read
                dlno = reader.Item(0)
                gstno = reader.Item(1)
            End While
            reader.Close()
            For i = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select mfg,pack1,pack2,hsncode,cases from product where product_name=?", cnt)
                ' Appending "" turns an empty (Nothing) cell into an empty string before it is
                ' used as the product name.
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                ' These are reset to 0 for every grid row, so a product that is not found writes
                ' 0s instead of the previous product's details.
                mfgname = 0
                pack = 0
                hsncode = 0
                noofcase = 0
                While reader.Read
                    ' Only the mfg column is checked. A null mfg sets all four values to 0, even
                    ' if pack, HSN code or cases hold data.
                    If IsDBNull(reader.Item(0)) Then
                        mfgname = 0
                        pack = 0
                        hsncode = 0
                        noofcase = 0
                    Else
                        mfgname = reader.Item(0)
                        ' The two pack columns are joined with "*", so 10 and 15 become "10*15".
                        pack = reader.Item(1) & "*" & reader.Item(2)
                        hsncode = reader.Item(3)
                        noofcase = reader.Item(4)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))
                reader = cmd.ExecuteReader
                ' The stock row is found by batch (cell 13) and numeric product code (cell
                ' 10). If nothing matches, expdate and mrprate stay at 0, because they are
                ' cleared just below.
                expdate = 0
                mrprate = 0
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader.Item(0)
                        mrprate = reader.Item(1)
                    End If
                End While
                reader.Close()
                ' Checked is set on every pass, but CheckedChanged fires only when the value
                ' actually changes, so at most the first pass can raise it.
                CheckBox1rounded.Checked = True
                ' The 44 parameters below must follow this column list exactly. For example, head2
                ' receives txtrecamt and serialno receives the 1-based row number. Adding or
                ' moving a column means moving its AddWithValue call to the same position.
                cmd = New OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff,noofcase,challanno,roadpermit,scheme) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' The picker's displayed Text is stored as is, so the saved date's format follows
                ' the picker's Format setting.
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtinvno.Text)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(5).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(7).Value & "")
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("?", txtrecamt.Text)
                ' This is the 1-based line number on the printout, so grid row 0 is stored as "1".
                cmd.Parameters.AddWithValue("?", CStr(i + 1))
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(12).Value & "")
                ' netrate is the row's net amount (cell 12) divided by its quantity (cell 2). For
                ' example, 90 / 3 gives "30".
                cmd.Parameters.AddWithValue("?", CStr(Val(DataGridView1saleentry.Rows(i).Cells(12).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value)))
                cmd.Parameters.AddWithValue("?", cmbperson.Text)
                cmd.Parameters.AddWithValue("?", Txtnoofitemsale.Text)
                ' The bill-level totals and footer fields are repeated on every line row, so a
                ' report can read them from any row.
                cmd.Parameters.AddWithValue("?", txtbillamt.Text)
                cmd.Parameters.AddWithValue("?", txtproductdis.Text)
                cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("?", cmbtransport.Text)
                cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtonamt.Text)
                cmd.Parameters.AddWithValue("?", txtper.Text)
                cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
                cmd.Parameters.AddWithValue("?", txtfrieght.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(6).Value & "")
                cmd.Parameters.AddWithValue("?", expdate & "")
                cmd.Parameters.AddWithValue("?", mfgname & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(18).Value & "")
                cmd.Parameters.AddWithValue("?", dlno & "")
                cmd.Parameters.AddWithValue("?", gstno & "")
                cmd.Parameters.AddWithValue("?", hsncode & "")
                cmd.Parameters.AddWithValue("?", pack & "")
                cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)
                cmd.Parameters.AddWithValue("?", noofcase & "")
                cmd.Parameters.AddWithValue("?", txtchallanno.Text)
                cmd.Parameters.AddWithValue("?", txtroadpermitno.Text)
                cmd.Parameters.AddWithValue("?", txtbillfrieght.Text)
                cmd.ExecuteNonQuery()
            Next
            ' This is called only after every reporsale row for this bill has been inserted, and
            ' before the saleposqtn rows are saved.
            dosprintsetup()
            For i = 0 To DataGridView1saleentry.Rows.Count - 1
                ' Each grid line is keyed by the invoice number in cell 9 and maxno in cell 17. A
                ' match means the line was saved earlier and is updated in place.
                cmd = New OleDbCommand("select * from saleposqtn where invno=? and maxno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                reader = cmd.ExecuteReader
                ' The reader is closed in each branch before the next command runs, because the
                ' shared connection is still serving this reader.
                If reader.HasRows Then
                    reader.Close()
                    ' The SET list takes invno from the invoice text box, while the WHERE clause
                    ' matches cell 9. If the two differ, the row ends up with the text box's
                    ' number. maxno is written back with the same cell 17 value it was matched on.
                    cmd = New OleDbCommand("update saleposqtn set productname=?,salerate=?,qty=?,amountsale=?,saledate=?,invno=?,procode=?,disper=?,disamt=?,totaldisamt=?,netamt=?,details=?,bcode=?,taxper=?,taxamt=?,hsncode=?,ascno=?,maxno=? where invno=? and maxno=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(12).Value))
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(7).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(14).Value))
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(15).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(16).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(9).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                    cmd.ExecuteNonQuery()
                Else
                    reader.Close()
                    ' With no column list, these 18 values must follow the table's own column
                    ' order, which is the same order as the update's SET list above.
                    cmd = New OleDbCommand("insert into saleposqtn values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(12).Value))
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(7).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(14).Value))
                    cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(15).Value & "")
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(16).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()
            Next
            ' After a save the edit button is hidden and disabled, so the saved quotation cannot
            ' be edited again from this screen.
            Button12edit.Hide()
            Button12edit.Enabled = False
        Catch ex As Exception
            ' Any failure inside the Try shows its message and stops the loops. Rows already
            ' written to reporsale or saleposqtn stay in place, because no transaction wraps these
            ' commands.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
