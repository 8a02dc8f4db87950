' Prints a sale bill by copying each sale-entry grid row into the reporsale table, adding account,
' product and stock details looked up by name, product code and batch. After every line is
' written, it calls the print, stock and messaging routines and resets the form for the next
' invoice. Other handlers keep the balance in step with the amount received, show or hide option
' panels, and turn a GST label into its bare percentage. The shared cnt connection, cmd command
' and reader fields are reused step after step, so each reader is closed before the next command
' runs on the same connection.
Imports System.Data.OleDb
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' An empty grid returns here before the table is cleared, so the previous bill's rows stay
        ' in reporsale.
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        End If
        ' This runs outside the Try, so a failure while clearing the table is not reported by the
        ' message box below.
        cmd = New OleDbCommand("delete from reporsale", cnt)
        cmd.ExecuteNonQuery()
        Try
            ' OleDb binds "?" placeholders by position, not by name, so parameters must be added
            ' in the order they appear in the query.
            cmd = New OleDbCommand("select dlno,gstin from accmaster where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            dlno = Nothing
            gstno = Nothing
            ' If several accounts share the name, the last row read wins. If none match, dlno and
            ' gstno stay empty.
            While reader.Read
                dlno = reader(0)
                gstno = reader(1)
            End While
            reader.Close()
            ' Each grid row becomes one reporsale row. Cell 0 is used as the product name, cell 10
            ' as the product code and cell 13 as the batch.
            For d As Integer = 0 To DataGridView1saleentry.Rows.Count - 1


                cmd = New OleDbCommand("select mfg,pack1,pack2,hsncode,cases from product where product_name=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(0).Value))
                reader = cmd.ExecuteReader
                ' These are reset for every grid row so that a product with no match does not
                ' inherit the previous row's details.
                mfgname = 0
                pack = 0
                hsncode = 0
                noofcase = 0

                ' If no product row matches, mfgname, pack, hsncode and noofcase stay "0".
                While reader.Read
                    ' Only the mfg column is tested for null. A null mfg makes all four values
                    ' fall back to 0, even when the other columns hold data.
                    If IsDBNull(reader(0)) Then
                        mfgname = 0
                        pack = 0
                        hsncode = 0
                        noofcase = 0
                    Else
                        mfgname = reader(0)
                        ' The two pack columns are joined with a star. For example, pack1 10 and
                        ' pack2 15 give "10*15".
                        pack = reader(1) & "*" & reader(2)
                        hsncode = reader(3)
                        noofcase = reader(4)
                    End If
                End While
                reader.Close()

                ' Stock is matched on both batch and product code. If several rows match, the last
                ' one read wins, and a null exp resets both values to 0.
                cmd = New OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(d).Cells(10).Value)
                reader = cmd.ExecuteReader
                expdate = 0
                mrprate = 0
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader(0)
                        mrprate = reader(1)
                    End If

                End While
                reader.Close()

                ' The column list and the placeholder list each have 42 entries. The 42 Add calls
                ' below fill them strictly by position, so inserting or moving a column needs the
                ' matching Add call moved to the same place.
                cmd = New OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff,noofcase,scheme) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtinvno.Text)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("?", txtrecamt.Text)
                ' serialno is the 1-based position in the grid, so the first row is stored as "1".
                cmd.Parameters.AddWithValue("?", CStr(d + 1))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(12).Value))
                ' netrate is cell 12 divided by cell 2 through Val, so 250 and 10 give "25".
                ' Because Val returns a Double, a zero or blank quantity gives an infinite or NaN
                ' result instead of raising an error.
                cmd.Parameters.AddWithValue("?", CStr(Val(DataGridView1saleentry.Rows(d).Cells(12).Value) / Val(DataGridView1saleentry.Rows(d).Cells(2).Value)))
                cmd.Parameters.AddWithValue("?", cmbperson.Text)
                cmd.Parameters.AddWithValue("?", Txtnoofitemsale.Text)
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
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(d).Cells(6).Value))
                ' If(x, "") replaces only Nothing. dlno and gstno start as Nothing, so a party
                ' with no account row stores empty text. The product and stock values start as 0
                ' instead, so a missed lookup stores 0 for them.
                cmd.Parameters.AddWithValue("?", If(expdate, ""))
                cmd.Parameters.AddWithValue("?", If(mfgname, ""))
                ' Val turns a missing or non-numeric mrp into 0.
                cmd.Parameters.AddWithValue("?", CStr(Val(mrprate)))
                cmd.Parameters.AddWithValue("?", If(dlno, ""))
                cmd.Parameters.AddWithValue("?", If(gstno, ""))
                cmd.Parameters.AddWithValue("?", If(hsncode, ""))
                cmd.Parameters.AddWithValue("?", If(pack, ""))
                cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)
                cmd.Parameters.AddWithValue("?", If(noofcase, ""))
                cmd.Parameters.AddWithValue("?", txtbillfrieght.Text)
                cmd.ExecuteNonQuery()
            Next
            ' These calls run only after every line has been inserted. An exception in any lookup
            ' or insert jumps to the Catch, which skips them and the reset, leaves the entered
            ' bill on screen, and keeps the rows already written in reporsale.
            dosprintsetup()
            CheckBox1rounded.Checked = True
            salebpos()
            smssetting()
            stockeffect()
            ' The invoice number just printed is added to the drop-down list before the text is
            ' advanced below.
            txtinvno.Items.Add(txtinvno.Text)
            DataGridView1saleentry.Rows.Clear()
            cmbpartyname.Text = "COUNTER SALE"
            txtpartydetals.Text = 0
            txtbillamt.Text = 0
            txtproductdis.Text = 0
            txtnetamt.Text = 0
            txttaxamtfooter.Text = 0
            txtrecamt.Text = 0
            lblreturnamt.Text = 0
            txtfrieght.Text = 0
            txtaddress1.Text = ""
            txtmob1.Text = ""
            txtroundedoffsale.Text = 0
            txtchallanno.Text = 0
            txtroadpermitno.Text = 0
            txtbillfrieght.Text = 0
            txtreceiveamt.Text = 0
            ' The next invoice number is the numeric value of the current one plus 1. "105"
            ' becomes 106, and text that Val reads as 0 gives 1.
            txtinvno.Text = Val(txtinvno.Text) + 1
            CheckBox1rounded.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtadjno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txtadjno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtreceiveamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtreceiveamt.TextChanged
        ' Blank or non-numeric entries count as 0 through Val. For example, a net of 500 and 200
        ' received show a balance of 300.
        txtbalanceamt.Text = Val(txtnetamt.Text) - Val(txtreceiveamt.Text)
    End Sub


    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' RichTextBox1 and GroupBox8 are always shown or hidden together, following the check box.
        If CheckBox4.Checked = True Then
            RichTextBox1.Show()
            GroupBox8.Show()
        Else
            RichTextBox1.Hide()
            GroupBox8.Hide()

        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ' The payment group, payment combo and DataGridView1 are shown or hidden together.
        If CheckBox6.Checked = True Then
            GroupBox5.Show()
            cmbpaydetail.Show()
            DataGridView1.Show()
        Else
            GroupBox5.Hide()
            cmbpaydetail.Hide()
            DataGridView1.Hide()
        End If
    End Sub


    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Each recognised GST label is replaced by its number, so "GST12%" becomes "12". Any other
        ' text is left as it is. Only one of these tests can match, because a replaced value never
        ' equals a later label.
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
        ' Once the tax value is set, focus moves to the rate box and the tax picker panel closes.
        txtrate.Select()
        GroupBox2.Hide()
        TextBox3.Hide()
    End Sub


    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2.KeyDown
        ' Enter confirms the date, moves focus to the product box and hides GroupBox3. All other
        ' keys are ignored.
        If e.KeyCode = Keys.Enter Then
            cmbproductname.Select()
            GroupBox3.Hide()
        Else

        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub


End Class
