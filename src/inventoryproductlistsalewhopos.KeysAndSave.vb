' Runs a product-master entry screen. Enter-key handlers walk the user through the fields. Button2
' checks them, rejects a product name that is already stored, inserts the row into productname and
' prepares the next serial and barcode. The grid lists products, filtered live by name when
' CheckBox1 is ticked. As its selection moves, it shows the stock total plus product and first
' stock-entry details in labels. All queries reuse the shared cmd, reader and cnt fields, so each
' handler closes the reader before another query reuses that field.
Imports System.Data.OleDb
Imports System.Globalization


Partial Public Class inventoryproductlistsalewhopos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter turns an empty or "0" pack quantity into "1". It then marks this field done
    ''' (AliceBlue), highlights the HSN field (LightGray) and moves focus there; the other Enter
    ''' handlers use the same colour pairing to mark the current step.
    ''' </summary>
    Private Sub txtpackqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpackqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtpackqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpackqty.TextChanged

    End Sub

    ''' <summary>
    ''' Same rule as txtpackqty, but the check is on exact text, so " 0" or "0.0" pass unchanged;
    ''' focus then goes to the minimum quantity.
    ''' </summary>
    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtpack2.Text = "0" Or txtpack2.Text = "" Then
                txtpack2.Text = 1
            End If
            txtpack2.BackColor = Color.AliceBlue
            txtminqty.BackColor = Color.LightGray
            txtminqty.Select()
        End If
    End Sub

    Private Sub txtpack2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpack2.TextChanged

    End Sub

    ''' <summary>
    ''' Moves on with a SendKeys Tab, so the next field is whatever follows in the form's tab order;
    ''' the colour change highlights cmbpurtax as the expected next field.
    ''' </summary>
    Private Sub txthsncode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.BackColor = Color.AliceBlue
            cmbpurtax.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txthsncode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txthsncode.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks only an empty or single-space tax, so other whitespace passes; a valid entry moves on
    ''' by tab order.
    ''' </summary>
    Private Sub cmbpurtax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbpurtax.Select()
            Else
                cmbpurtax.BackColor = Color.AliceBlue
                cmbsaletax.BackColor = Color.LightGray
                SendKeys.Send("{tab}")
            End If

        End If

    End Sub

    Private Sub cmbpurtax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpurtax.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same check as cmbpurtax, with the same prompt; a valid entry sends focus straight to the
    ''' barcode field.
    ''' </summary>
    Private Sub cmbsaletax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbsaletax.Select()
            Else
                cmbsaletax.BackColor = Color.AliceBlue
                txtbarcodeno.BackColor = Color.LightGray
                txtbarcodeno.Select()
            End If

        End If

    End Sub

    Private Sub cmbsaletax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsaletax.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' With CheckBox3 ticked, Enter only recolours the barcode field and leaves focus there;
    ''' otherwise focus jumps to Button2, so the next Enter or Space press saves.
    ''' </summary>
    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtbarcodeno.Text = "" Or txtbarcodeno.Text = " " Then
                MsgBox("<-- Please Enter Barcode No -->")
                txtbarcodeno.Select()
            Else
                If CheckBox3.Checked = True Then
                    txtbarcodeno.BackColor = Color.AliceBlue
                Else
                    Button2.Select()
                End If
            End If
        End If

    End Sub

    Private Sub txtbarcodeno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbarcodeno.TextChanged

    End Sub


    ''' <summary>
    ''' Enter from the minimum quantity returns to the HSN field, as Enter from the rack number
    ''' does.
    ''' </summary>
    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()

        End If

    End Sub

    Private Sub txtminqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtminqty.TextChanged

    End Sub

    ''' <summary>
    ''' Checks run in the order sale tax, purchase tax, unit, product name, company name, and stop
    ''' at the first failure with focus on that field; pack2 is given a default rather than
    ''' rejected.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
            MsgBox("<-- Please Select Purchase Tax -->")
            cmbsaletax.Select()
            Exit Sub
        End If
        If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
            MsgBox("<-- Please Select Purchase Tax -->")
            cmbpurtax.Select()
            Exit Sub
        End If
        ' An empty, zero or non-numeric second pack value becomes 1.
        If txtpack2.Text = "" OrElse Val(txtpack2.Text) = 0 Then
            txtpack2.Text = 1
        End If
        If cmbunit.Text = "" Then
            MsgBox("<-- Please Select Unit Name -->")
            cmbunit.Select()
            Exit Sub
        End If
        If cmbproductname.Text = "" Then
            MsgBox("<-- Please Enter Product Name -->")
            cmbproductname.Select()
            Exit Sub
        End If
        If txtcompanyname.Text = "" Then
            MsgBox("<--- Please Select Company Name --->")
            txtcompanyname.Select()
            Exit Sub
        End If
        ' Closes any reader an earlier query left open on the shared field before the field is
        ' reused.
        reader.Close()
        Try
            ' The database filters by name and the loop compares again ignoring case in the
            ' current culture, so any matching row stops the save; a query error is only shown,
            ' and the flow still goes on to the confirmation.
            cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If String.Equals(reader(0).ToString(), cmbproductname.Text, StringComparison.CurrentCultureIgnoreCase) Then
                    MsgBox(" <- Dublicate Product Name. ->")
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Nothing is written unless the user answers Yes.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                reader.Close()
                ' The insert has no column list, so its 26 values must follow the table's column
                ' order: 11 parameters, four text '0' literals, four parameters, one text '0',
                ' three numeric zeros, then three parameters. OleDb binds the ? markers by
                ' position, so the AddWithValue calls below must keep this order.
                cmd = New OleDbCommand("insert into productname values(?,?,?,?,?,?,?,?,?,?,?,'" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "',?,?,?,?,'" & 0 & "'," & 0 & "," & 0 & "," & 0 & ",?,?,?)", cnt)
                ' Numeric boxes go through NumericValue, so an empty or non-numeric serial, pack,
                ' quantity or cess value throws here; the catch shows the message and exits before
                ' the form is reset.
                cmd.Parameters.AddWithValue("?", NumericValue(txtserialno.Text))
                cmd.Parameters.AddWithValue("?", cmbgroup.Text)
                cmd.Parameters.AddWithValue("?", cmbproductname.Text)
                cmd.Parameters.AddWithValue("?", txtcompanyname.Text)
                cmd.Parameters.AddWithValue("?", txtmfg.Text)
                cmd.Parameters.AddWithValue("?", cmbunit.Text)
                cmd.Parameters.AddWithValue("?", txtpack1.Text)
                cmd.Parameters.AddWithValue("?", NumericValue(txtpack2.Text))
                cmd.Parameters.AddWithValue("?", txthsncode.Text)
                cmd.Parameters.AddWithValue("?", cmbpurtax.Text)
                cmd.Parameters.AddWithValue("?", cmbsaletax.Text)
                cmd.Parameters.AddWithValue("?", txtbarcodeno.Text)
                cmd.Parameters.AddWithValue("?", NumericValue(txtpackqty.Text))
                cmd.Parameters.AddWithValue("?", txtcomposition.Text)
                cmd.Parameters.AddWithValue("?", NumericValue(txtminqty.Text))
                cmd.Parameters.AddWithValue("?", NumericValue(txtcessper.Text))
                cmd.Parameters.AddWithValue("?", NumericValue(txtcessamt.Text))
                cmd.Parameters.AddWithValue("?", txtrackno.Text)
                cmd.ExecuteNonQuery()
                ' The grid gets the saved name with the serial it was stored under, before
                ' txtserialno is advanced.
                DataGridView1.Rows.Add(cmbproductname.Text, txtserialno.Text)
                ' The next serial is one past the highest stored; the barcode and batch barcode
                ' repeat it around "000", so 42 gives "420042". A NULL maximum falls back to 1.
                cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        txtserialno.Text = 1
                        txtserialno.Text = 1
                        txtbatchbarcode.Text = 1
                        txtbarcodeno.Text = 1
                    Else
                        txtserialno.Text = reader(0)
                        txtserialno.Text = reader(0)
                        txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                        txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Runs before the reset below, so the discharge summary receives the saved name rather
            ' than a blank.
            dischargesummary.cmbmedicine.Text = cmbproductname.Text

            ' Restores defaults for the next entry. Clearing cmbproductname fires its TextChanged
            ' handler, which refills the grid with every product when CheckBox1 is ticked.
            cmbgroup.Text = "GENERAL"
            cmbproductname.Text = ""
            TextBox1.Text = ""
            txtmfg.Text = " "
            cmbunit.Text = "PCS"
            txtpack1.Text = 1
            txtpack2.Text = 2
            txthsncode.Text = 0
            txtminqty.Text = 0
            txtcomposition.Text = 0
            txtcessamt.Text = 0
            txtcessper.Text = 0
            stockreportshort.Enabled = True
            cmbgroup.Select()

        End If
    End Sub
    ''' <summary>
    ''' Parses with the invariant culture and NumberStyles.Float, so "12.5", "-3" and "1e2" parse,
    ''' but "1,000", "12,5" and an empty string throw FormatException.
    ''' </summary>
    Private Shared Function NumericValue(ByVal text As String) As Decimal
        Return Decimal.Parse(text, NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Fills the sale entry form's batch stock, batch, MRP, sale rate and tax from that form's
    ''' product rows that still have stock. Each row overwrites the last, so the last row returned
    ''' wins; with no rows the fields keep their old values.
    ''' </summary>
    Sub fifobatchnoshow()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywhopos.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            saleentrywhopos.txtbatchstock.Text = reader(0)
            saleentrywhopos.txtbatchno.Text = reader(1)
            saleentrywhopos.txtmrp.Text = reader(2)
            saleentrywhopos.txtsalerate.Text = reader(3)
            saleentrywhopos.txttax.Text = reader(4)
        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Opens the purchase entry form as a form owned by this one, so it stays in front of this form
    ''' and closes with it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(purchaseentry)

        purchaseentry.Show()
    End Sub
    ''' <summary>
    ''' Loads details of the grid's current product into the info labels in two independent steps.
    ''' Each step first resets its labels to placeholders, so a product with no matching row shows
    ''' placeholders instead of the previous product's values.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "0"
                lblsalt.Text = "-"
                lblbarcode.Text = "0"
                lblperbox.Text = "0"
                lblconvpack.Text = "0"
                lblrackno.Text = "0"
                lblminqty.Text = "0"
                '----------PRODUCT  INFO------------'
                Dim ds As New DataSet
                Dim sqlds As String
                sqlds = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                Dim odp As New OleDbDataAdapter(sqlds, cnt)
                ' Appending "" turns an empty or DBNull cell into a string parameter.
                odp.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                Dim ocmd As New OleDbCommandBuilder(odp)
                odp.Fill(ds, "productname")
                ' Only the first matching row is used; a NULL column makes its label assignment
                ' throw, and the catch reports it.
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                lblminqty.Text = ds.Tables(0).Rows(0).Item(6)
                lblrackno.Text = ds.Tables(0).Rows(0).Item(7)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' The count decides whether stock details exist; the rates then come from the
                ' first stockentry row the adapter returns.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds1 As New DataSet
                        Dim sqlds1 As String
                        sqlds1 = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim odp1 As New OleDbDataAdapter(sqlds1, cnt)
                        odp1.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                        Dim ocmd1 As New OleDbCommandBuilder(odp1)
                        odp1.Fill(ds1, "stockentry")
                        lblpurrate.Text = ds1.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds1.Tables(0).Rows(0).Item(1)
                        ' Profit percent is (sale - purchase) * 100 / purchase, rounded to two
                        ' places: a purchase rate of 80 and a sale rate of 100 give "25 (Profit
                        ' Amt:.20)". A zero purchase rate leaves the "-" placeholder.
                        If Val(lblpurrate.Text) <> 0 Then lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds1.Tables(0).Rows(0).Item(2) & " Dis%:" & ds1.Tables(0).Rows(0).Item(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closing the shared reader here means a failure does not leave it open for the
                ' next query.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try

        End If
        ' Focus returns to the grid so the arrow keys keep moving through products.
        DataGridView1.Select()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub txtrackno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrackno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()

        End If
    End Sub

    Private Sub txtrackno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrackno.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each key release refreshes the info labels, and lblrealtimestock then decides where the
    ''' stock column comes from. Its text is compared with 1 as a number, so "1" turns on real-time
    ''' mode.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        iteminfodetals()
        If lblrealtimestock.Text = 1 Then
            If Me.DataGridView1.Rows.Count > 0 Then
                Dim i As Integer
                ' Real-time mode runs one stock-sum query per grid row on every key release.
                For i = 0 To Me.DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        DataGridView1.Rows(i).Cells(1).Value = reader(0)
                    Loop
                    reader.Close()
                Next
            End If
        Else
            If Me.DataGridView1.Rows.Count > 0 Then
                ' Otherwise only the current row gets lblqtydata, the value the SelectionChanged
                ' handler last stored.
                DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' A DBNull product cell is replaced by 0 before its text is used as the query parameter. The
    ''' stock sum is NULL when the product has no stockentry rows; the label then shows 0 and the
    ''' row's stock cell is left as it was.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = 0
                Else
                    lblqtydata.Text = Val(reader.Item(0))
                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If
            Loop
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter fills an empty group with GENERAL and moves to the product name; Escape closes the
    ''' form; F3 opens the product group form owned by this one.
    ''' </summary>
    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgroup.BackColor = Color.AliceBlue
            cmbproductname.BackColor = Color.LightGray
            If cmbgroup.Text = "" Then
                cmbgroup.Text = "GENERAL"
            End If
            cmbproductname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf (e.KeyCode = Keys.F3) Then
            Me.AddOwnedForm(productgroup)
            productgroup.Show()
        End If
    End Sub

    ''' <summary>
    ''' Escape keeps focus on the product name here, while in the group field it closes the form.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' With CheckBox1 ticked, every text change rebuilds the grid from products whose name contains
    ''' the typed text, one query per keystroke; with it unticked, the grid is left alone.
    ''' </summary>
    Private Sub cmbproductname_TextChanged(sender As Object, e As EventArgs) Handles cmbproductname.TextChanged
        If CheckBox1.Checked = True Then
            Try
                DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
