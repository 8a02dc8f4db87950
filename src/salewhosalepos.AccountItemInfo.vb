' Runs the entry side of a sales bill form. It looks up the chosen account and product in an OleDb
' database, moves keyboard focus field by field through an item line, and computes dues, bill
' totals and rounding. Account details load from accountnameentry when Enter is pressed in
' txtname. Product details, stock and rates load from productname and stockentry whenever a key is
' released in either product grid. Most lookups share connection.cnt, connection.cmd and
' connection.reader, so the code closes that reader before the next lookup reuses it. An item line
' ends in middlecal, either directly on the End key or through the serial-number panel, and
' salestockupdatewho deducts sold quantities from stock row by row.
Imports System.Data.OleDb
Partial Public Class salewhosalepos
    Inherits Form

    ''' <summary>
    ''' Fills the account panel for the name in txtname, then recolours the quantity cells of the
    ''' sale grid. It is called from txtname_KeyDown once the name is known to be non-blank.
    ''' </summary>
    Sub accountinfo()
        Try
            ' Reset every label to "-" first, so a failed or empty lookup never leaves the
            ' previous account's details on screen.
            lbldlno.Text = "-"
            lblgstin.Text = "-"
            lblstate.Text = "-"
            lbladd1.Text = "-"
            lbladd2.Text = "-"
            lblhqtarea.Text = "-"
            lblmobno.Text = "-"
            lblcityname.Text = "-"
            lblpincode.Text = "-"
            lblemaiid.Text = "-"
            lblpanno.Text = "-"
            lblbillingon.Text = "-"
            lblpostname.Text = "-"
            Dim salesdibdataset As New DataSet
            Dim sqlquery As String
            ' Columns are read back by position, not by name: index 0 is dlno through index 14
            ' balanceamt. Adding or reordering columns in this SELECT shifts every Rows(0)(n)
            ' below.
            sqlquery = ("select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,perdaypey,balanceamt from accountnameentry where accname=?")
            Dim adaptersalesdlmaster As New OleDbDataAdapter(sqlquery, connection.cnt)
            ' OleDb binds parameters by position, so the "?" name is ignored and only the order of
            ' AddWithValue calls matters.
            adaptersalesdlmaster.SelectCommand.Parameters.AddWithValue("?", txtname.Text)
            Dim cbsalesdlmaster As New OleDbCommandBuilder(adaptersalesdlmaster)
            adaptersalesdlmaster.Fill(salesdibdataset, "accountnameentry")
            ' Only the first matching row is used. If no account has this name, Rows(0) throws,
            ' the catch shows the message, and the labels not yet assigned stay at "-".
            lbldlno.Text = salesdibdataset.Tables(0).Rows(0)(0)
            lblgstin.Text = salesdibdataset.Tables(0).Rows(0)(1)
            lblstate.Text = salesdibdataset.Tables(0).Rows(0)(2)
            lbladd1.Text = salesdibdataset.Tables(0).Rows(0)(3)
            lbladd2.Text = salesdibdataset.Tables(0).Rows(0)(4)
            lblhqtarea.Text = salesdibdataset.Tables(0).Rows(0)(5)
            lblmobno.Text = salesdibdataset.Tables(0).Rows(0)(6)
            lblcityname.Text = salesdibdataset.Tables(0).Rows(0)(7)
            lblpincode.Text = salesdibdataset.Tables(0).Rows(0)(8)
            lblemaiid.Text = salesdibdataset.Tables(0).Rows(0)(9)
            lblpanno.Text = salesdibdataset.Tables(0).Rows(0)(10)
            lblbillingon.Text = salesdibdataset.Tables(0).Rows(0)(11)
            ' The credit-limit label takes column index 13 of the SELECT list.
            lblcreditlimit.Text = salesdibdataset.Tables(0).Rows(0)(13)
            ' When realtimebalanceshow is the string "1", the dues label is left to
            ' realtimepartydues. Otherwise it shows the stored balanceamt column.
            If realtimebalanceshow = "1" Then
                realtimepartydues()
            Else
                lblbackdues.Text = salesdibdataset.Tables(0).Rows(0)(14)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The loop runs even when the lookup above failed, because it sits outside the Try. For
        ' each row with a positive cell 5, cell 4 turns pale green when it is below cell 5 and red
        ' otherwise. For example, cell 4 = 3 and cell 5 = 10 gives green, while 12 against 10, or
        ' 10 against 10, gives red.
        For k As Integer = 0 To DataGridView1sale.Rows.Count - 1

            If DataGridView1sale.Rows.Count > 0 Then

                If Val((DataGridView1sale.Rows(k).Cells(5).Value)) > 0 Then

                    If Val((DataGridView1sale.Rows(k).Cells(4).Value)) < Val((DataGridView1sale.Rows(k).Cells(5).Value)) Then

                        DataGridView1sale.Rows(k).Cells(4).Style.BackColor = Color.PaleGreen


                    Else

                        DataGridView1sale.Rows(k).Cells(4).Style.BackColor = Color.Red

                    End If


                End If
            End If

        Next k

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so no event is wired to it. Button5_Click_1 is the one
    ''' that runs for Button5.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Closes the serial-number panel that Button6 opens and finishes the item line through
    ''' middlecal.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub

    Private Sub RichTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RichTextBox1.KeyDown

        ' The End key in the serial box does the same as Button5: it clears the serial flag, hides
        ' the panel and runs middlecal.
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        Else

        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub cmbbilltype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbbilltype.SelectedIndexChanged
        ' A "Cash" bill takes no split payment, so both payment boxes are locked. Any other bill
        ' type unlocks them and puts the cursor in txtcash.
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False
        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub


    Private Sub txtcash_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcash.KeyDown

        ' Enter moves from the cash amount to the online payment type, then cmbonlinetype_KeyDown
        ' moves on to the online amount.
        If e.KeyCode = Keys.Enter Then
            cmbonlinetype.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Every edit of the cash amount recomputes the outstanding due, and txtonline_TextChanged does
    ''' the same for the online amount.
    ''' </summary>
    Private Sub txtcash_TextChanged(sender As Object, e As EventArgs) Handles txtcash.TextChanged
        dueamatshow()
    End Sub

    Private Sub cmbonlinetype_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbonlinetype.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtonline.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' Due = net amount minus (cash + online), rounded to 2 places. Val reads blank or non-numeric
    ''' text as 0. For example, net 1000, cash 600 and online 250.5 give 149.5.
    ''' </summary>
    Sub dueamatshow()

        txtdusesamt.Text = Math.Round((Val(txtnetamt.Text) - Val((Val(txtcash.Text) + Val(txtonline.Text)))), 2)
    End Sub
    Private Sub cmbonlinetype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbonlinetype.SelectedIndexChanged

    End Sub

    Private Sub DataGridView3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView3.KeyPress
        GroupBox7item.Show()

    End Sub

    ''' <summary>
    ''' When a key is released in the product search grid, this refreshes the current row's stock
    ''' and rates from stockentry, then loads the item panel through iteminfodetals.
    ''' </summary>
    Private Sub DataGridView3_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView3.KeyUp
        CheckBox1.Checked = False

        If CheckBox4.Checked = True Then
            GroupBox7item.Show()

        End If

        Label57.Text = "Item Stock : "
        ' A DBNull stock cell is replaced with 0 before the lookup. That way, if the stock sum
        ' below comes back null, the cell still holds a number.
        If DataGridView3.CurrentRow IsNot Nothing AndAlso IsDBNull(DataGridView3.CurrentRow.Cells(1).Value) Then
            DataGridView3.CurrentRow.Cells(1).Value = 0
        End If
        ' The SUM query returns one row. A null sum, which means no stock entries for the product,
        ' shows 0 on the label and leaves cell 1 untouched.
        If DataGridView3.Rows.Count > 0 Then
            connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader.Item(0)) Then
                    Label57.Text = "Item Stock : " & 0
                Else
                    Label57.Text = "Item Stock : " & connection.reader.Item(0)
                    DataGridView3.CurrentRow.Cells(1).Value = connection.reader.Item(0)
                End If
            End While
            ' Close the shared reader before connection.cmd and connection.reader are reassigned
            ' for the rate query.
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select salerate,purrate,mrprate from stockentry  where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            ' A product can have several stockentry rows. Each row read overwrites cells 3, 4 and
            ' 8, so the row the database returns last decides the rates shown. If the sale rate is
            ' null, all three cells are set to 0.
            While connection.reader.Read
                If IsDBNull(connection.reader.Item(0)) Then
                    DataGridView3.CurrentRow.Cells(3).Value = 0
                    DataGridView3.CurrentRow.Cells(4).Value = 0
                    DataGridView3.CurrentRow.Cells(8).Value = 0
                Else
                    DataGridView3.CurrentRow.Cells(3).Value = connection.reader.Item(0)
                    DataGridView3.CurrentRow.Cells(4).Value = connection.reader.Item(1)
                    DataGridView3.CurrentRow.Cells(8).Value = connection.reader.Item(2)
                End If
            End While
            connection.reader.Close()

            Call iteminfodetals()
        End If

    End Sub

    ''' <summary>
    ''' Fills the item information panel (tax code, GST %, packing, rack, rates, profit, scheme) for
    ''' the current row of DataGridView3. Unless CheckBox3 is ticked, it then does the same for the
    ''' current row of DataGridView4posgride, so the second grid's values overwrite the first's on
    ''' the shared labels.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView3.Rows.Count > 0 Then
            GroupBox7item.Show()
            Try
                ' Reset the labels first, so a product with no productname row shows "-" instead
                ' of the previous item. In that case Rows(0) throws and the catch reports the
                ' error.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "0"
                lblmrp.Text = "-"
                RichTextBox2itemdesc.Text = "Item Description :"
                Dim salesdibdataset As New DataSet
                Dim sqlquery As String = ("select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,medicinework from productname where productname=?")
                Dim adaptersalesdlmaster As New OleDbDataAdapter(sqlquery, connection.cnt)
                adaptersalesdlmaster.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                Dim cbsalesdlmaster As New OleDbCommandBuilder(adaptersalesdlmaster)
                adaptersalesdlmaster.Fill(salesdibdataset, "productname")
                lblhsncode.Text = salesdibdataset.Tables(0).Rows(0)(0)
                lblgstper.Text = salesdibdataset.Tables(0).Rows(0)(1)
                lblsalt.Text = salesdibdataset.Tables(0).Rows(0)(2)
                lblbarcode.Text = salesdibdataset.Tables(0).Rows(0)(3)
                lblperbox.Text = salesdibdataset.Tables(0).Rows(0)(4)
                lblconvpack.Text = salesdibdataset.Tables(0).Rows(0)(5)
                lblminqty.Text = salesdibdataset.Tables(0).Rows(0)(6)
                lblrackno.Text = salesdibdataset.Tables(0).Rows(0)(7)
                ' The description box is assigned directly from column 8. A null value there
                ' raises an error that the catch reports after the other labels are already
                ' filled.
                RichTextBox2itemdesc.Text = salesdibdataset.Tables(0).Rows(0)(8)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblpurrateitem.Text = "P.Rate : " & 0
                ' The rate labels are only filled when the product has at least one stock batch.
                ' With a count of 0 they keep the "-" placeholders and "P.Rate : 0".
                connection.cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If connection.reader(0) > 0 Then
                        Dim salesdibdataset As New DataSet
                        Dim sqlquery As String = ("select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?")
                        Dim adaptersalesdlmaster As New OleDbDataAdapter(sqlquery, connection.cnt)
                        adaptersalesdlmaster.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        Dim cbsalesdlmaster As New OleDbCommandBuilder(adaptersalesdlmaster)
                        adaptersalesdlmaster.Fill(salesdibdataset, "stockentry")
                        ' Rates come from the first stockentry row the adapter returns, which may
                        ' be a different batch from the one DataGridView3_KeyUp copied into the
                        ' grid.
                        lblpurrate.Text = salesdibdataset.Tables(0).Rows(0)(0)
                        lblpurrateitem.Text = "P.Rate : " & salesdibdataset.Tables(0).Rows(0)(0)
                        lblsalerate.Text = salesdibdataset.Tables(0).Rows(0)(1)
                        lblmrp.Text = salesdibdataset.Tables(0).Rows(0)(4)
                        ' Profit % = (sale − purchase) × 100 / purchase, rounded to 2 places,
                        ' followed by the plain difference. For example, sale 120 and purchase 100
                        ' give "20 (Profit Amt:.20)". Val returns Double, so a zero purchase rate
                        ' produces Infinity or NaN text instead of an exception.
                        lblprofitper.Text = Math.Round((Val((Val(lblsalerate.Text) - Val(lblpurrate.Text))) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = salesdibdataset.Tables(0).Rows(0)(2) & " Dis%:" & salesdibdataset.Tables(0).Rows(0)(3)
                    End If
                End While
                connection.reader.Close()


            Catch ex As Exception
                ' On any error, close the shared reader if it is still open, so the next lookup
                ' does not find one left over from this call.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Focus goes back to the search grid so typing can continue after the panel is shown.
            DataGridView3.Select()
        End If

        ' CheckBox3 ticked skips the POS grid section. This matches DataGridView4posgride_KeyUp,
        ' which skips its stock lookup in that case.
        If Not CheckBox3.Checked = True Then
            If DataGridView4posgride.Rows.Count > 0 Then
                GroupBox7item.Show()
                Try
                    lblhsncode.Text = "-"
                    lblgstper.Text = "-"
                    lblsalt.Text = "-"
                    lblbarcode.Text = "-"
                    lblperbox.Text = "-"
                    lblconvpack.Text = "-"
                    lblrackno.Text = "-"
                    lblminqty.Text = "0"
                    lblmrp.Text = "-"
                    Dim salesdibdataset As New DataSet
                    ' Unlike the DataGridView3 query, this one does not select the description
                    ' column, so RichTextBox2itemdesc keeps whatever it last showed.
                    Dim sqlquery As String = ("select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?")
                    Dim adaptersalesdlmaster As New OleDbDataAdapter(sqlquery, connection.cnt)
                    adaptersalesdlmaster.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    Dim cbsalesdlmaster As New OleDbCommandBuilder(adaptersalesdlmaster)
                    adaptersalesdlmaster.Fill(salesdibdataset, "productname")
                    lblhsncode.Text = salesdibdataset.Tables(0).Rows(0)(0)
                    lblgstper.Text = salesdibdataset.Tables(0).Rows(0)(1)
                    lblsalt.Text = salesdibdataset.Tables(0).Rows(0)(2)
                    lblbarcode.Text = salesdibdataset.Tables(0).Rows(0)(3)
                    lblperbox.Text = salesdibdataset.Tables(0).Rows(0)(4)
                    lblconvpack.Text = salesdibdataset.Tables(0).Rows(0)(5)
                    lblminqty.Text = salesdibdataset.Tables(0).Rows(0)(6)
                    lblrackno.Text = salesdibdataset.Tables(0).Rows(0)(7)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


                Try
                    lblpurrate.Text = "-"
                    lblsalerate.Text = "-"
                    lblscheme.Text = "-"
                    lblprofitper.Text = "-"
                    lblpurrateitem.Text = "P.Rate : " & 0
                    connection.cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        ' Same batch-count guard and first-row rate display as the DataGridView3
                        ' section above, keyed on the POS grid's current product.
                        If connection.reader(0) > 0 Then
                            Dim salesdibdataset As New DataSet
                            Dim sqlquery As String = ("select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?")
                            Dim adaptersalesdlmaster As New OleDbDataAdapter(sqlquery, connection.cnt)
                            adaptersalesdlmaster.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                            Dim cbsalesdlmaster As New OleDbCommandBuilder(adaptersalesdlmaster)
                            adaptersalesdlmaster.Fill(salesdibdataset, "stockentry")
                            lblpurrate.Text = salesdibdataset.Tables(0).Rows(0)(0)
                            lblsalerate.Text = salesdibdataset.Tables(0).Rows(0)(1)
                            lblpurrateitem.Text = "P.Rate : " & salesdibdataset.Tables(0).Rows(0)(0)
                            lblmrp.Text = salesdibdataset.Tables(0).Rows(0)(4)
                            lblprofitper.Text = Math.Round((Val((Val(lblsalerate.Text) - Val(lblpurrate.Text))) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                            lblscheme.Text = salesdibdataset.Tables(0).Rows(0)(2) & " Dis%:" & salesdibdataset.Tables(0).Rows(0)(3)
                        End If
                    End While
                    connection.reader.Close()


                Catch ex As Exception
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
                DataGridView4posgride.Select()
            End If
        End If


    End Sub
    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged

    End Sub

    ''' <summary>
    ''' Deducts each sold line from stock: for every row of DataGridView1sale, it subtracts cell 4
    ''' plus cell 14 from totalstock for the matching product (cell 0) and batch (cell 1).
    ''' </summary>
    Sub salestockupdatewho()
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1
            connection.cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
            connection.reader = connection.cmd.ExecuteReader
            ' A line whose product and batch pair has no stockentry row is skipped without any
            ' message.
            If connection.reader.HasRows Then
                ' The amount is built into the SQL text through Val, so it is always a number. For
                ' example, cell 4 = 5 and cell 14 = 1 give "totalstock=totalstock -6". Each row's
                ' UPDATE runs as a separate statement.
                connection.cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val((Val(DataGridView1sale.Rows(i).Cells(4).Value) + Val(DataGridView1sale.Rows(i).Cells(14).Value))) & " where productname=? and batchno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                connection.cmd.ExecuteNonQuery()
            End If
            ' The existence reader stays open until after the UPDATE and is closed at the end of
            ' each pass, before the next row reassigns connection.cmd and connection.reader.
            connection.reader.Close()
        Next

    End Sub

    Private Sub txtamount_KeyDown(sender As Object, e As KeyEventArgs) Handles txtamount.KeyDown

    End Sub

    Private Sub txtamount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtamount.KeyPress
        ' Lets through digits (codes 48–57), backspace (8) and the dot (46), and swallows every
        ' other key. The same filter is repeated for the discount, quantity, rate and tax boxes.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If (Not Asc(e.KeyChar) = 8) And (Not Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        ' A second dot is rejected: with "12." already typed, another "." is swallowed.
        If Asc(e.KeyChar) = 46 And Me.txtamount.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtamount_TextChanged(sender As Object, e As EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtfreeqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtfreeqty.KeyDown
        ' Enter moves from free quantity to discount %, and the yellow background follows the
        ' field that has focus. The End key finishes the item line at once through middlecal.
        If e.KeyCode = Keys.Enter Then
            txtfreeqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()

        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        Else

        End If
    End Sub

    Private Sub txtfreeqty_TextChanged(sender As Object, e As EventArgs) Handles txtfreeqty.TextChanged

    End Sub

    ''' <summary>
    ''' Converts a case count into units: quantity = cases × Label61. For example, 3 cases with 12
    ''' per box give 36. A blank entry becomes 0.
    ''' </summary>
    Private Sub txtcasename_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcasename.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtcasename.Text = "" Then
                txtcasename.Text = 0
            End If
            ' The warning does not stop the step. With a zero or blank box quantity, txtqty is set
            ' to 0 and focus still moves on.
            If Label61.Text = "0" Or Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            txtcasename.BackColor = Color.White
            txtqty.Select()
        End If
    End Sub

    Private Sub txtcasename_TextChanged(sender As Object, e As EventArgs) Handles txtcasename.TextChanged

    End Sub
    ''' <summary>
    ''' When pointofsaleserial is 1, the serial-number panel opens and the item line is finished
    ''' later from Button5 or the End key in RichTextBox1. Otherwise middlecal runs immediately.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If pointofsaleserial = 1 Then
            chkitemserialno.Checked = True
            GroupBox2.Show()
            RichTextBox1.Select()
        Else
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Opening saleorderquick as an owned form keeps it above this form and closes it when this
        ' form closes.
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            GroupBox4.Show()
            RichTextBox2itemdesc.Show()
        Else
            GroupBox4.Hide()
            RichTextBox2itemdesc.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Any validated edit in the sale grid is passed on to middleedit.
    ''' </summary>
    Private Sub DataGridView1sale_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub

    Private Sub DataGridView1sale_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyUp
        Label112.Show()
        ' Shows the product name of the sale grid's current row in Label112, then calls
        ' itemcoloursetup.
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        itemcoloursetup()
    End Sub

    ''' <summary>
    ''' POS grid version of DataGridView3_KeyUp. It writes stock to cell 1 and sale and purchase
    ''' rates to cells 3 and 4, but it does not write an MRP cell. iteminfodetals runs even when
    ''' CheckBox3 skips the lookup.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyUp
        If CheckBox3.Checked = False Then
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                ' The "@productname" name is ignored by OleDb, and the value binds to the single
                ' "?" by position.
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                ' As in DataGridView3_KeyUp, every stockentry row read overwrites the rate cells,
                ' so the last row returned decides the values.
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        DataGridView4posgride.CurrentRow.Cells(3).Value = 0
                        DataGridView4posgride.CurrentRow.Cells(4).Value = 0
                    Else
                        DataGridView4posgride.CurrentRow.Cells(3).Value = reader(0)
                        DataGridView4posgride.CurrentRow.Cells(4).Value = reader(1)
                    End If
                End While
                reader.Close()
            End If
        End If
        iteminfodetals()
    End Sub

    ''' <summary>
    ''' Escape asks whether to close the form. Enter clears rounding (which restores the unrounded
    ''' net amount) and, if the entry date differs from DateTimePicker1, confirms the change before
    ''' moving on to the account name.
    ''' </summary>
    Private Sub DateTimePicker3entry_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        If e.KeyCode = Keys.Escape Then
            If MsgBox("Do You Want To Close Or Back", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Me.Close()
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ckhroundedoff.Checked = False
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then
            Else
                ' The label text is compared with 0 through VB's implicit conversion, so it must
                ' hold a number. A negative value replaces the entry date with accountwork's
                ' end-of-financial-year date before the confirmation.
                If accountwork.lblfinancialdayas.Text < 0 Then
                    DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
                End If
                ' Answering No keeps focus on the date and skips the move to txtname.
                If MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If
            End If
            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
            Exit Sub
        End If
    End Sub

    Private Sub RichTextBox2shipto_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2shipto.KeyDown
        If e.KeyCode = Keys.End Then
            txtproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Ticking barcode billing reveals the barcode box. Both paths return focus to the product
    ''' name.
    ''' </summary>
    Private Sub chkbarcodebill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbarcodebill.CheckedChanged
        If chkbarcodebill.Checked = True Then
            txtproductname.Select()
            txtbarcodeno.Show()
        Else
            txtbarcodeno.Hide()
            txtproductname.Select()
        End If
    End Sub

    Private Sub chkpartymobno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkpartymobno.CheckedChanged
        If chkpartymobno.Checked Then
            txtmobileno.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the bill and net amounts, then applies or removes whole-rupee rounding. The bill
    ''' amount is amount + tax + add/less − discount, and net = bill − return. For example, 1000 +
    ''' 180 + 0 − 50 = 1130, minus a return of 30 gives 1100.
    ''' </summary>
    Private Sub ckhroundedoff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckhroundedoff.CheckedChanged
        ' roundoff is set to 2 on every call, so the ElseIf branch below is the one taken in this
        ' handler.
        roundoff = 2
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(Val(txtdisfooter.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        ' The unrounded net is saved in netrnd so unticking the box can restore it exactly.
        netrnd = txtnetamt.Text
        If ckhroundedoff.Checked = True Then
            ' Math.Round with no mode uses banker's rounding, so a net ending in exactly .5 rounds
            ' to the even integer (1234.5 gives 1234).
            Dim i As Integer = Math.Round(Val(txtnetamt.Text))
            Dim j As Integer
            Dim k As Integer
            If roundoff = 1 Then
                j = Math.Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - j
                If netamount < Val(txtnetamt.Text) Then
                    txtrounded.Text = Val(i) - Val(txtnetamt.Text)
                End If
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 2)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            ElseIf roundoff = 2 Then
                k = Math.Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - k
                ' With k as the integer part, the fraction is kept as the rounding amount when
                ' below 0.50. Otherwise it is replaced by i − net. For example, 1234.60 gives
                ' fraction 0.60, rounding 1235 − 1234.60 = 0.40 and net 1235. A net of 1234.30
                ' keeps rounding 0.30 and becomes net 1234.
                If Val(txtrounded.Text) >= 0.50 Then
                    txtrounded.Text = Val(i) - Val(txtnetamt.Text)
                End If
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            End If
        Else
            ' Unticked: the unrounded net saved above is restored and the rounding amount is
            ' zeroed.
            txtnetamt.Text = netrnd
            txtrounded.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Escape steps back to the first address line, and Enter moves forward to the mobile number.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaddress2.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()
            Exit Sub
        End If
    End Sub

    Private Sub txtbatchno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatchno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When the MRP box is disabled, Enter skips straight from the batch number to the sale
            ' rate.
            If txtmrp.Enabled = False Then
                txtsalerate.Select()
            Else
                txtmrp.Select()
            End If
        Else
        End If
    End Sub

    Private Sub txtdisamt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisamt.BackColor = Color.White
            txttaxper.BackColor = Color.Yellow
            txttaxper.Select()
            Exit Sub
        End If
        ' The End key finishes the item line from the discount amount without visiting the
        ' remaining fields.
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtdisper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisper.BackColor = Color.White
            txtdisamt.BackColor = Color.Yellow
            txtdisamt.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtonline_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtonline.TextChanged
        dueamatshow()
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With freeqty set to 1, Enter goes through the free-quantity box before discount %.
            ' Otherwise it goes straight to discount %.
            If freeqty = 1 Then
                txtfreeqty.BackColor = Color.Yellow
                txtqty.BackColor = Color.White
                txtfreeqty.Select()
            Else
                txtqty.BackColor = Color.White
                txtdisper.BackColor = Color.Yellow
                txtdisper.Select()
            End If
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtsalerate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        ' Space converts a tax-inclusive rate into a pre-tax rate: rate − rate × tax / (100 +
        ' tax), rounded to 2 places. For example, 118 at 18% gives 118 − 18 = 100. The typed rate
        ' is kept in lblacualrate.
        If e.KeyCode = Keys.Space Then
            ' A zero tax % would make the conversion a no-op, so the user is sent to the tax box
            ' first.
            If Val(txttaxper.Text) = 0 Then
                MsgBox("<-- Please Tax % -->")
                txttaxper.Select()
                Exit Sub
            End If
            lblacualrate.Text = txtsalerate.Text
            txtsalerate.Text = Math.Round(Val(txtsalerate.Text) - Val(Val(txtsalerate.Text) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
        End If
        If e.KeyCode = Keys.Enter Then
            ' When ComboBox1 shows "N", tax % is forced to 0 before moving on.
            If ComboBox1.Text = "N" Then
                txttaxper.Text = 0
            End If
            ' With casebox set to 1, entry goes through the case count, which fills txtqty.
            ' Otherwise it goes straight to quantity. Either way the product search grid is
            ' hidden.
            If casebox = 1 Then
                DataGridView3.Hide()
                txtcasename.BackColor = Color.Yellow
                txtsalerate.BackColor = Color.White
                txtcasename.Select()
            Else
                DataGridView3.Hide()
                txtsalerate.BackColor = Color.White
                txtqty.BackColor = Color.Yellow
                txtqty.Select()
            End If
        End If
    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txttaxper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttaxper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White
            ' With CheckBox5 ticked, a godown or branch must be picked next. Otherwise focus lands
            ' on Button6, which opens the serial panel or finishes the line.
            If CheckBox5.Checked = True Then
                cmbgodownbranchname.BackColor = Color.Yellow
                cmbgodownbranchname.Select()
            Else
                Button6.Select()
            End If
            Exit Sub
        End If
        If e.KeyCode = Keys.End Then
            middlecal()
            Exit Sub
        End If
    End Sub

    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txttaxper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Escape Then
            DateTimePicker3entry.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            ' A blank or single-space name shows the massagealert form and stays in the field. Any
            ' other text triggers the account lookup before the cursor moves to the address.
            If txtname.Text = " " Or txtname.Text = "" Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Account Name"
                txtname.Select()
                Exit Sub
            End If
            accountinfo()
            txtname.BackColor = Color.White
            txtaddress1.BackColor = Color.Yellow
            txtaddress1.Select()
        End If
    End Sub

End Class
