' Copies each line of the sale grid into the reporsale table, together with header values from the
' form and details looked up in accmaster, product and productstock. It then calls dosprintsetup,
' salebpos, smssetting and stockeffect in that order, and resets the form for the next invoice.
' Each query reuses the form-level cmd and reader on the connection cnt, so every reader is closed
' before the next command runs. The remaining handlers work the form itself: they work out the
' balance due, show or hide panels, turn a GST label into its number and enable party entry.
Imports System.Data.OleDb
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the grid has rows. reporsale is emptied and then refilled with one row per
    ''' grid line, so it holds just the current bill when the follow-up routines run.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If (DataGridView1saleentry.Rows.Count = 0) Then
            MsgBox("< --- Please Add Item Name ---- >")
            Return
        End If
        ' This delete runs outside the Try, so an error here is not shown by the handler's message
        ' box and stops the click before any lookup.
        cmd = New OleDbCommand("delete from reporsale", cnt)
        cmd.ExecuteNonQuery()
        Try

            ' If several accounts share the name, the last row read wins. If none match, dlno and
            ' gstno stay empty, because they are cleared before the read.
            cmd = New OleDbCommand("select dlno,gstin from accmaster where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            dlno = Nothing
            gstno = Nothing
            While reader.Read
                dlno = reader(0)
                gstno = reader(1)
            End While
            reader.Close()

            For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                ' The product fields are cleared to "0" before the read, so a product name with no
                ' match prints "0", as a null mfg does.
                cmd = New OleDbCommand("select mfg,pack1,pack2,hsncode,cases from product where product_name=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                ' These values are set again for each grid row, so a line with no match does not
                ' carry over the previous line's product details.
                mfgname = 0
                pack = 0
                hsncode = 0
                noofcase = 0
                While reader.Read
                    ' Only mfg is tested, so a null mfg also clears pack, hsncode and cases, even
                    ' when the row holds them.
                    If IsDBNull(reader(0)) = True Then
                        mfgname = 0
                        pack = 0
                        hsncode = 0
                        noofcase = 0
                    Else

                        mfgname = reader(0)
                        ' Packing joins the two pack columns with an asterisk, for example pack1
                        ' 10 and pack2 15 give "10*15".
                        pack = reader(1) & "*" & reader(2)
                        hsncode = reader(3)
                        noofcase = reader(4)
                    End If
                End While
                reader.Close()
                ' The stock row is matched by batch (cell 13) and numeric product code (cell 10).
                ' When no row matches, expdate and mrprate stay at 0, because they are cleared
                ' before the read.
                cmd = New OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                ' Val reads the product code cell as a number, so an empty or non-numeric cell
                ' matches procode 0.
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))
                reader = cmd.ExecuteReader
                expdate = 0
                mrprate = 0
                While reader.Read
                    ' A null exp also clears mrp, even when mrp has a value.
                    If IsDBNull(reader(0)) = True Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader(0)
                        mrprate = reader(1)
                    End If
                End While
                reader.Close()
                ' OleDb binds ? markers by position, not name, so the AddWithValue calls below
                ' must stay in the same order as the 42 listed columns; adding or removing one
                ' shifts every later value into the wrong column.
                cmd = New OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff,noofcase,scheme) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtinvno.Text)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("?", txtrecamt.Text)
                ' The serial number counts from 1, so the first grid line is saved as "1".
                cmd.Parameters.AddWithValue("?", CStr(i + 1))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(12).Value))
                ' Net rate is line amount divided by quantity, for example 250 / 5 = 50. Val turns
                ' an empty or zero quantity into 0, which gives a net rate of 0.
                cmd.Parameters.AddWithValue("?", CStr(If(Val(DataGridView1saleentry.Rows(i).Cells(2).Value) = 0, 0, Val(DataGridView1saleentry.Rows(i).Cells(12).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value))))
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
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(6).Value))
                ' The two-argument If puts an empty string in place of Nothing. This applies to
                ' dlno and gstno when no account matched, because the lookups leave the other
                ' values at 0 rather than Nothing.
                cmd.Parameters.AddWithValue("?", If(expdate, ""))
                cmd.Parameters.AddWithValue("?", If(mfgname, ""))
                ' Val makes the MRP numeric before it is stored as text, so a missing stock row
                ' saves "0".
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
            ' These calls run only after every grid line has been written, and only if nothing
            ' above threw. An exception skips them and the form reset, and leaves reporsale partly
            ' filled.
            dosprintsetup()
            CheckBox1rounded.Checked = True
            salebpos()
            smssetting()
            stockeffect()
            ' The invoice number just used is added to the combo's list before it is advanced
            ' below.
            txtinvno.Items.Add(txtinvno.Text)
            DataGridView1saleentry.Rows.Clear()
            ' Resetting the amount boxes to 0 also fires txtreceiveamt_TextChanged, which
            ' recalculates the balance from the cleared totals.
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
            ' The next invoice number is the old one plus 1. For example "41" becomes 42, "12A"
            ' becomes 13 because Val stops at the first non-digit, and text with no leading digits
            ' becomes 1.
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

    ''' <summary>
    ''' Balance due is net amount minus amount received, for example 500 - 200 = 300. Val treats
    ''' empty or non-numeric text as 0.
    ''' </summary>
    Private Sub txtreceiveamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtreceiveamt.TextChanged
        txtbalanceamt.Text = Val(txtnetamt.Text) - Val(txtreceiveamt.Text)

    End Sub

    ''' <summary>
    ''' The rich text box and GroupBox8 are shown or hidden together, following the check box.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            RichTextBox1.Show()
            GroupBox8.Show()
        Else
            RichTextBox1.Hide()
            GroupBox8.Hide()
        End If

    End Sub

    ''' <summary>
    ''' The payment group, pay-detail combo and DataGridView1 are shown only while CheckBox6 is
    ''' checked.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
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

    ''' <summary>
    ''' Replaces a GST label with its bare percentage, for example "GST18%" becomes "18". Any other
    ''' text, including a number already there, is left as it is. Focus then moves to the rate box
    ''' and the tax panel is hidden.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If cmbtaxper.Text = "GST0%" Then cmbtaxper.Text = 0
        If cmbtaxper.Text = "GST5%" Then cmbtaxper.Text = 5
        If cmbtaxper.Text = "GST12%" Then cmbtaxper.Text = 12
        If cmbtaxper.Text = "GST18%" Then cmbtaxper.Text = 18
        If cmbtaxper.Text = "GST28%" Then cmbtaxper.Text = 28
        txtrate.Select()
        GroupBox2.Hide()
        TextBox3.Hide()

    End Sub

    ''' <summary>
    ''' The party combo can be edited only while RadioButton5 is checked, and checking it moves
    ''' focus straight to the combo.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            cmbpartyname.Enabled = True
            cmbpartyname.Select()
        Else
            cmbpartyname.Enabled = False
        End If
    End Sub
End Class
