' Builds the line items of a sale bill on the form and writes them out for printing. middilecal
' turns the entry fields into one grid row, adds its amounts to the running footer totals and
' resets the inputs. The edit button does the reverse for the selected row and deletes its salepos
' record by invoice number and row sequence number. Button12 copies the grid into the reporsale
' table, adding party details from accmaster and expiry and MRP from productstock. It copies only
' rows whose unit text was first added to DataGridView1 through ComboBox1. All methods share the
' connection cnt and the class fields cmd and reader.
Imports System.Data.OleDb

Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the entered item as a grid row with columns 0 product, 1 rate, 2 qty, 3 gross, 4
    ''' discount %, 5 discount amount, 6 tax %, 7 unit, 8 date, 9 invoice, 10 product code, 11 total
    ''' discount, 12 net, 13 batch, 14 tax, 15 HSN, 16 zero, 17 sequence number and 18 MRP. The edit
    ''' button and Button12 read these column indexes, so their order must stay the same.
    ''' </summary>
    Sub middilecal()

        'New Row Value Add in Grid

        If cmbtaxper.Text = "GST0%" Then

            ' The label is turned into its bare number so that Val can read the rate below and
            ' column 6 stores the number. For example, "GST12%" becomes "12", while Val("GST12%")
            ' would give 0.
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


        ' Discount is the percentage of the gross plus the flat discount amount, and tax is
        ' charged on what is left. For example, rate 100, qty 2, 10% and flat 5 give a = 20 and c
        ' = 25, then taxrate = 200 - 25 = 175, and at 12% the tax is 21.
        a = Val(txtrate.Text) * Val(txtqty.Text) * Val(txtdisper.Text) / 100
        b = Val(txtdisamt.Text)
        c = Val(a + b)

        taxrate = Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c)
        txttaxamt.Text = taxrate * Val(cmbtaxper.Text) / 100

        txtqty.BackColor = Color.Yellow

        ' Each row gets a sequence number one higher than the last, because txtmaxno is raised
        ' after the row is added. The edit button uses this number from column 17, together with
        ' the invoice number, to find the row's salepos record.
        maxnodecimal = Val(txtmaxno.Text) + 1


        ' An empty or "0" unit is filled from RichTextBox2. TextBox1 is reset to 0 after each add,
        ' so every new row falls back to RichTextBox2 unless a unit is typed.
        If TextBox1.Text = "0" Or TextBox1.Text = "" Then

            TextBox1.Text = RichTextBox2.Text

        Else
            TextBox1.Text = TextBox1.Text


        End If

        ' Column 12 holds the row's net, gross - discount + tax. With the example above that is
        ' 200 - 25 + 21 = 196.
        DataGridView1saleentry.Rows.Add(cmbproductname.Text, txtrate.Text, txtqty.Text, Val(txtrate.Text) * Val(txtqty.Text), txtdisper.Text, txtdisamt.Text, cmbtaxper.Text, TextBox1.Text, DateTimePicker1.Text, txtinvno.Text, txtpno.Text, Val(c), Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c) + Val(txttaxamt.Text), txtbcode.Text, txttaxamt.Text, txthsn.Text, 0, maxnodecimal, txtmrprate.Text)

        txtbillamt.Text = Val(txtbillamt.Text) + Val(txtrate.Text) * Val(txtqty.Text)
        txtproductdis.Text = Val(txtproductdis.Text) + Val(c)
        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(txttaxamt.Text)

        ' Net is worked out again from the three footer totals, bill + tax - discount, instead of
        ' being added up row by row.
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) - Val(txtproductdis.Text))
        ' The shown stock drops by the quantity sold. The edit button adds it back when a row is
        ' removed.
        txtbcodestock.Text = Val(txtbcodestock.Text) - Val(txtqty.Text)
        txtmaxno.Text = Val(txtmaxno.Text) + 1
        cmbproductname.Text = ""
        txtrate.Text = 0
        txtqty.Text = 0
        txtamount.Text = 0
        txtpno.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        c = 0

        txtbcode.Text = 0
        TextBox1.Text = 0
        txttaxamt.Text = 0

        GroupBox2.Hide()

        ComboBox2.Text = " "

        Txtnoofitemsale.Text = Txtnoofitemsale.Text + 1

        ' After an add, focus goes to ComboBox2 when CheckBox2 is ticked, and to the product name
        ' otherwise.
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

    ''' <summary>
    ''' Pressing Enter in the mobile field moves focus to cmbperson.
    ''' </summary>
    Private Sub txtmob1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1.KeyDown

        If e.KeyCode = Keys.Enter Then

            cmbperson.Select()



        Else

        End If

    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub



    Private Sub Button12edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12edit.Click
        ' Works only when the first cell of the current row is selected. Clicking another cell of
        ' the row skips the delete, but the zero-bill reset below still runs.
        If DataGridView1saleentry.CurrentRow.Cells(0).Selected = True Then
            Dim del As Boolean
            del = MsgBox("<--- DO YOU WANT TO REMOVE SELECTED ITEM NAME ---> ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If del = True Then

                ' The salepos record is found by invoice number (column 9) and sequence number
                ' (column 17), both read as numbers with Val.
                cmd = New OleDbCommand("delete from salepos where invno=? and maxno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.CurrentRow.Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.CurrentRow.Cells(17).Value))
                cmd.ExecuteNonQuery()
                ' Each footer total is reduced by the value this row added. Net drops by column
                ' 12, which already includes the row's tax and discount.
                txtbillamt.Text = Val(txtbillamt.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(3).Value)
                txtproductdis.Text = Val(txtproductdis.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(11).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) - Val(Val(DataGridView1saleentry.CurrentRow.Cells(14).Value))
                txtnetamt.Text = Val(txtnetamt.Text) - Val(DataGridView1saleentry.CurrentRow.Cells(12).Value)

                ' The row's batch, tax %, tax amount and HSN are copied back into the input fields
                ' before the row is removed.
                txtbcode.Text = DataGridView1saleentry.CurrentRow.Cells(13).Value
                cmbtaxper.Text = DataGridView1saleentry.CurrentRow.Cells(6).Value
                txttaxamt.Text = DataGridView1saleentry.CurrentRow.Cells(14).Value
                txthsn.Text = DataGridView1saleentry.CurrentRow.Cells(15).Value
                txtbcodestock.Text = Val(txtbcodestock.Text) + Val(DataGridView1saleentry.CurrentRow.Cells(2).Value)
                ' The count is read before Remove, so Rows.Count - 1 is the number of rows left
                ' after this one goes.
                Txtnoofitemsale.Text = DataGridView1saleentry.Rows.Count - 1

                DataGridView1saleentry.Rows.Remove(DataGridView1saleentry.CurrentRow)

            End If

        End If
        ' Once the bill total is back to "0", the amount and net fields are reset as well.
        If txtbillamt.Text = "0" Then

            txtamount.Text = "0.00"

            txtnetamt.Text = 0

        End If

        If txtbillamt.Text = "0" Then

            txtamount.Text = "0.00"

            txtnetamt.Text = 0

        End If

    End Sub

    ''' <summary>
    ''' Clears reporta, then fills reporsale with one record per pair of a sale row and a
    ''' DataGridView1 row whose first cell equals the sale row's unit (column 7). A sale row with no
    ''' matching unit is left out, and a unit listed twice makes two records.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("select address2,phone1,dlno,GSTIN from accmaster where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
        reader = cmd.ExecuteReader
        add2 = Nothing
        mob1 = Nothing
        dlno = Nothing
        gstno = Nothing

        ' If several parties match, the last row wins. If none match, the values stay empty.
        While reader.Read

            add2 = reader(0)
            mob1 = reader(1)
            dlno = reader(2)
            gstno = reader(3)

        End While
        reader.Close()



        ' Expiry and MRP are looked up by batch (column 13) and product code (column 10). When no
        ' stock row matches, they stay 0.
        For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1

            unitname = DataGridView1saleentry.Rows(i).Cells(7).Value


            '--------------------BATCH NO WISE EXPDATE

            cmd = New OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
            cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(13).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))

            reader = cmd.ExecuteReader
            expdate = 0
            mrprate = 0
            ' If several stock rows match, the last one wins. A null expiry sets both expiry and
            ' MRP to 0.
            While reader.Read = True

                If IsDBNull(reader(0)) Then

                    expdate = 0
                    mrprate = 0
                Else


                    expdate = reader(0)
                    mrprate = reader(1)
                End If
            End While

            reader.Close()

            For j As Integer = 0 To DataGridView1.Rows.Count - 1

                If DataGridView1.Rows(j).Cells(0).Value = unitname Then

                    '-------------------------------------------------------DO NOT CHANGE

                    cmd = New OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("?", txtinvno.Text)
                    cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                    cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                    cmd.Parameters.AddWithValue("?", txtrecamt.Text)
                    ' The serial number is the row's place in the grid, counting from 1.
                    cmd.Parameters.AddWithValue("?", CStr(i + 1))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(12).Value))
                    ' The net rate is the row's net divided by its quantity, for example 196 / 2 =
                    ' 98. A quantity of 0 gives an infinite or NaN Double here, not an exception.
                    cmd.Parameters.AddWithValue("?", CStr(Val(DataGridView1saleentry.Rows(i).Cells(12).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value)))
                    cmd.Parameters.AddWithValue("?", cmbperson.Text)
                    cmd.Parameters.AddWithValue("?", Txtnoofitemsale.Text)
                    cmd.Parameters.AddWithValue("?", txtbillamt.Text)
                    cmd.Parameters.AddWithValue("?", txtproductdis.Text)
                    cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                    cmd.Parameters.AddWithValue("?", cmbtransport.Text)
                    cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
                    cmd.Parameters.AddWithValue("?", CStr(add2))
                    cmd.Parameters.AddWithValue("?", CStr(mob1))
                    cmd.Parameters.AddWithValue("?", txtonamt.Text)
                    cmd.Parameters.AddWithValue("?", txtper.Text)
                    cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
                    cmd.Parameters.AddWithValue("?", txtfrieght.Text)
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(13).Value))
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView1saleentry.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", CStr(expdate))
                    cmd.Parameters.AddWithValue("?", CStr(mfgname))
                    cmd.Parameters.AddWithValue("?", CStr(Val(mrprate)))
                    cmd.Parameters.AddWithValue("?", CStr(dlno))
                    cmd.Parameters.AddWithValue("?", CStr(gstno))
                    cmd.Parameters.AddWithValue("?", CStr(hsncode))
                    cmd.Parameters.AddWithValue("?", CStr(pack))
                    cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)


                    cmd.ExecuteNonQuery()
                    '-------------------------------------------------------DO NOT CHANGE


                End If
            Next

        Next


    End Sub

    ''' <summary>
    ''' Pressing Enter adds the typed text as a unit row in DataGridView1, and Button12 uses that
    ''' list to choose which rows to print. The same text can be added more than once.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown

        If e.KeyCode = Keys.Enter Then

            DataGridView1.Rows.Add(ComboBox1.Text)
            ComboBox1.Select()

        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button12.KeyDown

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbserialno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbmobileno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Looks up the party by name in accountnameentry and fills the name, address and mobile
    ''' fields; if several rows match, the last one wins. Any error is shown in a message box. This
    ''' method has no Handles clause, so it runs only if something calls it.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            cmd = New OleDbCommand("select accname,ad1,mob1 from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True

                cmbpartyname.Text = reader(0)
                txtpartydetals.Text = reader(1)
                txtmob1.Text = reader(2)

            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
