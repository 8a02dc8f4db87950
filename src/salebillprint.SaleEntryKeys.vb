' Handles keys, text and selection on a sale entry form. It keeps the line amount equal to rate
' times quantity, moves focus between fields, opens helper forms on function keys and loads saved
' invoices over an OleDb connection. An invoice number entered or picked flows into saleinfo,
' which fills the header fields from saleposdetails and the grid and footer totals from salepos.
' Product entry reads the unit, a stock rate and a setup flag before quantity entry. The handlers
' share the form's cmd, reader and cnt plus the flags sval and stockpos, and each handler closes
' its reader before it runs another command on cnt.
Imports System.Data.OleDb
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter goes to the discount percentage when CheckBox3 is ticked and to middilecal otherwise.
    ''' The C key opens poskggrm preloaded with the current rate.
    ''' </summary>
    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        ' KeyDown runs before the pressed key reaches the text, so this amount reflects the
        ' previous quantity; the TextChanged handler below recomputes it. Val yields 0 for
        ' non-numeric text, so rate 12.5 and quantity 4 give 50, while an empty quantity gives 0.
        txtamount.Text = Val(txtrate.Text) * Val(txtqty.Text)
        ' KeyDown fires before KeyPress, so C still opens the popup even though the KeyPress
        ' filter discards the letter.
        If e.KeyCode = Keys.C Then
            poskggrm.txtrate.Text = txtrate.Text
            poskggrm.txtamount.Select()
            ' Owning the popup keeps it above this form and minimises it with this form.
            Me.AddOwnedForm(poskggrm)
            poskggrm.Show()
        End If

        If e.KeyCode = Keys.Return Then
            If CheckBox3.Checked = True Then
                txtdisper.Select()
            Else

                Call middilecal()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only digits (codes 48 to 57), backspace (8) and the decimal point (46) get through; every
    ''' other character is marked handled and dropped.
    ''' </summary>
    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        ' A second point is refused, so with "2.5" already typed another "." is discarded.
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs after the text really changes, so the amount matches the final quantity; for example
    ''' rate 20 and quantity 3 give 60.
    ''' </summary>
    Private Sub txtqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamount.Text = Val(txtrate.Text) * Val(txtqty.Text)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' F4 opens the Counting form as an owned window. Enter passes focus to Button3.
    ''' </summary>
    Private Sub txtrecamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecamt.KeyDown
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(Counting)
            Counting.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub txtrecamt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrecamt.TextChanged
        ' Change to give back is net minus received, rounded to two places: net 250 and received
        ' 300 show -50.
        lblreturnamt.Text = Math.Round(Val(txtnetamt.Text) - Val(txtrecamt.Text), 2)

        ' An empty or zero received amount shows 0 rather than the whole net amount.
        If Val(txtrecamt.Text) = 0 Then

            lblreturnamt.Text = 0
        End If

    End Sub

    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab and moves to the next control in tab order.
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' On Enter the typed invoice number is looked up in saleposdetails. If no header matches, the
    ''' form is reset for a new bill and the next free invoice number is filled in.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvno.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                Dim s1 As String = "select * from saleposdetails where invno=?"
                cmd = New OleDbCommand(s1, cnt)
                ' OleDb binds "?" placeholders by position, so the parameter name has no effect;
                ' Val turns a non-numeric entry into 0.
                cmd.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
                reader = cmd.ExecuteReader
                reader.Read()
                If Not reader.HasRows Then
                    ' sval rises only when the lookup returned nothing and is set back to 0 below,
                    ' so the new-bill branch runs once per missing number.
                    sval = sval + 1
                End If
                reader.Close()
                If sval = 1 Then

                    ' New-bill state: the grid and footer fields are zeroed and Button3/Button6
                    ' are shown instead of Button2/Button4, the opposite of the state saleinfo
                    ' sets.
                    DataGridView1saleentry.Rows.Clear()

                    txtproductdis.Text = 0
                    txtnetamt.Text = 0
                    txttaxamtfooter.Text = 0
                    txtbillamt.Text = 0
                    txtcashdisamt.Text = 0
                    txtfrieght.Text = 0
                    txtonamt.Text = 0
                    txtdisper.Text = 0

                    txtroundedoffsale.Text = 0

                    Button2.Hide()
                    Button4.Hide()
                    Button3.Show()
                    Button6.Show()

                    CheckBox1rounded.Checked = False

                    Try

                        ' max(invno)+1 is NULL when the table is empty, hence the fallback to 1;
                        ' with 57 as the highest saved number the box gets 58.
                        cmd = New OleDbCommand("select max(invno)+1 from saleposdetails", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            If IsDBNull(reader.Item(0)) = True Then
                                txtinvno.Text = 1
                            Else

                                txtinvno.Text = reader.Item(0)
                            End If

                        End While
                        reader.Close()
                        MsgBox(" NO MATCH BILL NO >>----->> YOUR MAX INVOICE NO :-" & txtinvno.Text & "'", MsgBoxStyle.Information)
                        ' After the message, focus goes to the bill date to start the new entry.
                        DateTimePicker1.Focus()
                    Catch ex As Exception

                        MsgBox(ex.Message)

                    End Try

                End If
                sval = 0
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtinvno.SelectedIndexChanged
        ' Picking an invoice from the list loads it straight away.
        saleinfo()
    End Sub
    ''' <summary>
    ''' Shows a saved invoice in view state: Button2 and Button4 are shown, and Button3, Button6,
    ''' Button16 and the edit button are hidden. Header values are read by column position (0 date,
    ''' 1 invoice, 2 party, 4 net, up to 23), so the column order of saleposdetails must match. If
    ''' no header row exists, Rows(0) throws and the Catch shows the message, leaving the zeroed
    ''' footer.
    ''' </summary>
    Sub saleinfo()
        Dim cmb As OleDbCommandBuilder
        Dim ad As OleDbDataAdapter
        Dim ds As DataSet
        Dim s As String
        Button12edit.Enabled = False
        Button12edit.Hide()
        CheckBox1rounded.Checked = False

        Button2.Show()
        Button3.Hide()
        Button6.Hide()
        Button16.Hide()
        Button4.Show()
        Try
            txtmaxno.Text = 0
            txtbalanceamt.Text = 0

            ' txtmaxno gets the highest maxno in salepos, or 1 when that table has no rows.
            cmd = New OleDbCommand("select max(maxno) from salepos", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtmaxno.Text = 1
                Else

                    txtmaxno.Text = reader.Item(0)
                End If

            End While
            reader.Close()

            txtproductdis.Text = 0
            txtnetamt.Text = 0
            txttaxamtfooter.Text = 0
            txtbillamt.Text = 0
            txtcashdisamt.Text = 0
            txtfrieght.Text = 0
            txtonamt.Text = 0
            txtdisper.Text = 0
            txtroundedoffsale.Text = 0
            ' Party and payment fields are set to a single space before loading; the values read
            ' below replace them.
            cmbpartyname.Text = " "
            cmbpaydetail.Text = " "
            txtreceiveamt.Text = 0
            txtbalanceamt.Text = 0
            ds = New DataSet()
            s = "select * from saleposdetails where invno=?"
            ad = New OleDbDataAdapter(s, cnt)
            ad.SelectCommand.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
            cmb = New OleDbCommandBuilder(ad)
            ad.Fill(ds, "saleposdetails")
            DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(0)
            txtinvno.Text = ds.Tables(0).Rows(0).Item(1).ToString()
            cmbpartyname.Text = ds.Tables(0).Rows(0).Item(2).ToString()
            txtnetamt.Text = ds.Tables(0).Rows(0).Item(4).ToString()
            cmbpaydetail.Text = ds.Tables(0).Rows(0).Item(5).ToString()
            txtpartydetals.Text = ds.Tables(0).Rows(0).Item(6).ToString()
            txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(7).ToString()
            cmbperson.Text = ds.Tables(0).Rows(0).Item(8).ToString()
            cmbtransport.Text = ds.Tables(0).Rows(0).Item(9).ToString()
            cmbvehıcla.Text = ds.Tables(0).Rows(0).Item(10).ToString()
            txtremarks.Text = ds.Tables(0).Rows(0).Item(11).ToString()
            txtonamt.Text = ds.Tables(0).Rows(0).Item(12).ToString()
            txtper.Text = ds.Tables(0).Rows(0).Item(13).ToString()
            txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(14).ToString()
            txtfrieght.Text = ds.Tables(0).Rows(0).Item(15).ToString()
            txtaddress1.Text = ds.Tables(0).Rows(0).Item(16).ToString()
            txtmob1.Text = ds.Tables(0).Rows(0).Item(17).ToString()
            txtroundedoffsale.Text = ds.Tables(0).Rows(0).Item(18).ToString()

            txtchallanno.Text = ds.Tables(0).Rows(0).Item(19).ToString()

            txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(20).ToString()
            txtbillfrieght.Text = ds.Tables(0).Rows(0).Item(21).ToString()
            DateTimePicker2.Text = ds.Tables(0).Rows(0).Item(23)


            DataGridView1saleentry.Rows.Clear()
            txtbillamt.Text = 0
            ' The 19 selected columns are in the same order as the grid columns, because Rows.Add
            ' places values by position.
            cmd = New OleDbCommand("select productname,salerate,qty,amountsale,disper,disamt,taxper,details,saledate,invno,procode,totaldisamt,netamt,bcode,taxamt,hsncode,ascno,maxno,mrprate from salepos where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1saleentry.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), reader.Item(16), reader.Item(17), reader.Item(18))

                ' Footer totals add up per row: amountsale for the bill amount, totaldisamt for
                ' product discount and taxamt for tax. For example, rows of 100 and 40 give a bill
                ' amount of 140.
                txtbillamt.Text = Val(txtbillamt.Text) + Val(reader.Item(3))
                txtproductdis.Text = Val(txtproductdis.Text) + Val(reader.Item(11))

                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + reader.Item(14)

                ' Rewritten on each row, so after the loop it holds the grid row count.
                Txtnoofitemsale.Text = DataGridView1saleentry.Rows.Count

            End While
            reader.Close()

            ' Reads partyname again by invoice and overwrites the value set from column 2 above.
            cmd = New OleDbCommand("select partyname from saleposdetails where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpartyname.Text = reader.Item(0)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs even after a loading error; net 500 and received 200 give a balance of 300.
        txtbalanceamt.Text = Val(txtnetamt.Text) - Val(txtreceiveamt.Text)
        Button12edit.Enabled = False
        Button12edit.Hide()
    End Sub

    Private Sub cmbpartyname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpartyname.Click
        ' Clicking the party box clears RadioButton3.
        RadioButton3.Checked = False

    End Sub

    Private Sub cmbpartyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpartyname.KeyDown
        ' Enter copies address lines and mobile for the typed account name. If no account matches,
        ' the fields keep their earlier values. CheckBox1 then decides whether the detail group
        ' opens for editing or focus moves straight to the product.
        If e.KeyCode = Keys.Return Then
            Try


                cmd = New OleDbCommand("select add1,add2,mob1 from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", cmbpartyname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtpartydetals.Text = reader.Item(0)
                    txtaddress1.Text = reader.Item(1)
                    txtmob1.Text = reader.Item(2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            If CheckBox1.Checked = True Then
                GroupBox3.Show()
                txtpartydetals.Select()
            Else
                GroupBox3.Hide()
                cmbproductname.Select()
            End If
        End If
        If e.KeyCode = Keys.F3 Then
            ' F3 opens the ledger account form with the group preset to CUSTOMER.
            ladgeraccount.cmbgroupname.Text = "CUSTOMER"
            Me.AddOwnedForm(ladgeraccount)
            ladgeraccount.Show()
        End If
        If e.KeyCode = Keys.F5 Then

            ' F5 reloads every CUSTOMER account name; the text ends up as the last name read.
            cmbpartyname.Items.Clear()

            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='CUSTOMER'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbpartyname.Items.Add(reader.Item(0))
                cmbpartyname.Text = reader.Item(0)

            End While
            reader.Close()
        End If
    End Sub

    Private Sub cmbpartyname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbpartyname.KeyPress

    End Sub

    Private Sub cmbpartyname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpartyname.SelectedIndexChanged


    End Sub

    Private Sub cmbproductname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductname.Click

    End Sub


    ''' <summary>
    ''' F3 opens product entry, and F5 reloads product names sorted ascending. On Enter, stockpos =
    ''' 1 sends the user to batch selection instead of the rate lookup. stockpos is refreshed from
    ''' salessetup later in this handler on every key, so an Enter press acts on the value read
    ''' during an earlier key press.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            cmbproductname.Items.Clear()
            cmd = New OleDbCommand("select productname from productname order by productname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbproductname.Items.Add(reader.Item(0))
            End While
            reader.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If stockpos = 1 Then
                showbatch()
                Exit Sub


            End If

        End If
        If e.KeyCode = Keys.Enter Then
            ' The unit and rate are cleared first, so a product with no row keeps them blank;
            ' GroupBox2 appears only when a unit row is found.
            TextBox3.Text = " "
            txtrate.Text = 0
            cmd = New OleDbCommand("select unitname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                TextBox3.Text = reader.Item(0)
                GroupBox2.Show()

            End While
            reader.Close()
        End If
        Try
            cmd = New OleDbCommand("select posstockmaintain from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                stockpos = reader.Item(0)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If e.KeyCode = Keys.Enter Then

            ' Only the first stockentry row for the product is used. The literal 0 column puts 0
            ' in the barcode box, and a null salerate zeroes every field.
            cmd = New OleDbCommand("select salerate,mrprate,0,totalstock from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtrate.Text = 0
                    txtmrprate.Text = 0
                    txtbcode.Text = 0
                    txtbcodestock.Text = 0
                    TextBox1.Text = 0
                Else

                    txtrate.Text = reader.Item(0)
                    txtmrprate.Text = reader.Item(1).ToString()
                    txtbcode.Text = reader.Item(2)
                    txtbcodestock.Text = reader.Item(3).ToString()
                End If
                ' The quantity defaults to 1 and focus moves on. The reader is closed and the
                ' handler returns after the first row.
                txtqty.Text = 1
                TextBox1.Select()

                reader.Close()
                Exit Sub
            End While

            ' Reached only when stockentry has no row for the product, so the rate is typed by
            ' hand.
            txtrate.Select()

        Else
            Exit Sub

        End If
    End Sub

    Private Sub cmbproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbproductname.KeyPress

    End Sub

    Private Sub cmbproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyUp

    End Sub

    ''' <summary>
    ''' Fills serial number, HSN code and tax rate for the chosen product. The name must exist in
    ''' productname, because the first row is read without a check.
    ''' </summary>
    Private Sub cmbproductname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductname.SelectedIndexChanged
        Dim cmb As OleDbCommandBuilder
        Dim ad As OleDbDataAdapter
        Dim ds As DataSet
        Dim s As String
        ds = New DataSet()
        s = "select serialno,hsncode,saletax from productname where productname=?"
        ad = New OleDbDataAdapter(s, cnt)
        ad.SelectCommand.Parameters.AddWithValue("@productname", cmbproductname.Text)
        cmb = New OleDbCommandBuilder(ad)
        ad.Fill(ds, "productname")

        txtpno.Text = ds.Tables(0).Rows(0).Item(0)

        txthsn.Text = ds.Tables(0).Rows(0).Item(1)
        cmbtaxper.Text = ds.Tables(0).Rows(0).Item(2)
    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub Button1SV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Adds a seven-value row (name, rate, quantity, amount, date, invoice, serial) and adds
        ' rate times quantity to the bill amount. The text fields are multiplied through implicit
        ' conversion, so "5" and "3" give 15.
        DataGridView1saleentry.Rows.Add(cmbproductname.Text, txtrate.Text, txtqty.Text, Val(txtrate.Text * txtqty.Text), DateTimePicker1.Text, txtinvno.Text, txtpno.Text)
        txtbillamt.Text = Val(txtbillamt.Text) + Val(txtrate.Text * txtqty.Text)
        ' The entry fields are cleared and focus returns to the product name for the next item.
        cmbproductname.Text = ""
        txtrate.Text = 0
        txtqty.Text = 0
        txtamount.Text = 0
        cmbproductname.Select()
    End Sub

    Private Sub Button1SV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the form.
        Me.Close()
    End Sub

    Private Sub DataGridView1saleentry_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellClick


        ' Any cell click makes the edit button available; saleinfo hides it again whenever an
        ' invoice is loaded.
        Button12edit.Enabled = True

        Button12edit.Show()


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellContentClick

        ' Does the same as the CellClick handler, so clicks on content cells also show the edit
        ' button.
        Button12edit.Enabled = True

        Button12edit.Show()
    End Sub

End Class
