' Fills a sale entry form from the database as the user picks items, batches or barcodes, and
' moves focus between the entry fields. Picking a row in the POS grid loads its stock and rates,
' confirming a batch row copies its batch number, MRP, sale rate and stock into the entry boxes,
' and a scanned barcode fills product, tax and batch. All queries share the form-level fields cmd,
' reader and cnt, and each reader is closed before the next query reuses them. Toggling round-off
' recomputes the footer bill and net amounts, then rounds the net.
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView4posgride_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView4posgride.KeyUp
        If CheckBox3.Checked = False Then
            If DataGridView4posgride.Rows.Count > 0 Then
                ' Sums stock across every stockentry row for the product in column 0. Appending ""
                ' turns an empty cell into an empty string, so the parameter is never Nothing.
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView4posgride.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A null sum means no stock rows. The label then shows 0, but grid column 1
                    ' keeps whatever it held before.
                    If IsDBNull(reader.Item(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader.Item(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader.Item(0)
                    End If
                End While
                reader.Close()

                ' If the product has several stock rows, the last row read sets columns 3 (sale
                ' rate) and 4 (purchase rate). A null sale rate zeroes both columns, even when a
                ' purchase rate exists.
                cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView4posgride.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView4posgride.CurrentRow.Cells(3).Value = 0
                        DataGridView4posgride.CurrentRow.Cells(4).Value = 0
                    Else
                        DataGridView4posgride.CurrentRow.Cells(3).Value = reader.Item(0)
                        DataGridView4posgride.CurrentRow.Cells(4).Value = reader.Item(1)
                    End If
                End While
                reader.Close()
            End If
        End If
        ' Runs on every key release, whether or not the CheckBox3 lookup above ran.
        iteminfodetals()
    End Sub


    Private Sub DataGridView4batch_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4batch.CellClick
        productbatchdetails()

    End Sub

    Private Sub DataGridView4batch_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4batch.CellContentClick

    End Sub

    ''' <summary>
    ''' Refreshes the purchase-detail labels for the batch selected in DataGridView4batch and the
    ''' product in txtproductname. The labels are reset first, so they show "0" and "-" when no
    ''' purchase row matches or the query throws.
    ''' </summary>
    Public Sub productbatchdetails()
        Try
            lbldisper.Text = "0"
            lblbillno.Text = "-"
            lblenteyno.Text = "-"
            lblsupplier.Text = "-"
            lblcompany.Text = "-"
            lbldate.Text = "-"
            cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            cmd.Parameters.AddWithValue("?", DataGridView4batch.CurrentRow.Cells(0).Value & "")
            ' This reader only tests for a match. It is closed on both branches before the adapter
            ' runs the full query on the same connection.
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Close()
                Dim ds As New DataSet
                Dim adp As OleDbDataAdapter
                Dim cb As OleDbCommandBuilder
                Dim qur As String
                ' The second and fifth columns are literal 0s in the query, so when a match exists
                ' the bill-number and company labels show 0.
                qur = "select disper1,0,entryno,accountname,0,invdate from purchaseentrydetail where productname=? and batchno=?"
                adp = New OleDbDataAdapter(qur, cnt)
                adp.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
                adp.SelectCommand.Parameters.AddWithValue("?", DataGridView4batch.CurrentRow.Cells(0).Value & "")
                cb = New OleDbCommandBuilder(adp)
                adp.Fill(ds, "purchaseentrydetail")
                ' Only the first matching purchase row is used. Rows(0) exists here because
                ' HasRows was true for the same filter.
                lbldisper.Text = ds.Tables(0).Rows(0).Item(0)
                lblbillno.Text = ds.Tables(0).Rows(0).Item(1)
                lblenteyno.Text = ds.Tables(0).Rows(0).Item(2)
                lblsupplier.Text = ds.Tables(0).Rows(0).Item(3)
                lblcompany.Text = ds.Tables(0).Rows(0).Item(4)
                lbldate.Text = ds.Tables(0).Rows(0).Item(5)
            Else
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub DataGridView4batch_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView4batch.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox7batchdetails.Hide()
            DataGridView4posgride.Select()
        End If

        ' On Enter the batch row's columns are copied into the entry boxes: 0 is the batch number,
        ' 2 the MRP, 3 the sale rate and 1 the stock. The panel is then hidden.
        If e.KeyCode = Keys.Enter Then

            If DataGridView4batch.Rows.Count > 0 Then
                txtbatchno.Text = DataGridView4batch.CurrentRow.Cells(0).Value
                txtmrp.Text = DataGridView4batch.CurrentRow.Cells(2).Value
                txtsalerate.Text = DataGridView4batch.CurrentRow.Cells(3).Value
                ' salerateitem keeps the raw rate, so the inclusive-tax conversion below works
                ' from the batch value rather than the edited text box.
                salerateitem = DataGridView4batch.CurrentRow.Cells(3).Value

                If CheckBox5.Checked = True Then
                    ' Only when CheckBox5 is checked is the godown/branch taken from the purchase
                    ' row. If several rows match, the last one read wins.
                    cmd = New OleDbCommand("select godownbranch from purchaseentrydetail where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView4batch.CurrentRow.Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        cmbgodownbranchname.Text = Convert.ToString(reader.Item(0))

                    End While
                    reader.Close()
                End If


                ' A zero rate or MRP is shown as blank so the user types a value rather than
                ' editing "0".
                If txtsalerate.Text = "0" Then txtsalerate.Text = ""
                If txtmrp.Text = "0" Then txtmrp.Text = ""
                lblstocktotal.Text = DataGridView4batch.CurrentRow.Cells(1).Value
                DataGridView4batch.Hide()
                GroupBox7batchdetails.Hide()

                ' stopcursor picks which field gets focus next. The inclusive-rate conversion only
                ' runs in the final Else, so it is skipped whenever the cursor stops at MRP, SALE
                ' or QTY.
                If stopcursor = "MRP" Then
                    txtmrp.Select()

                ElseIf stopcursor = "SALE" Then

                    txtsalerate.Select()

                ElseIf stopcursor = "QTY" Then
                    txtqty.Select()

                Else
                    DataGridView4batch.Hide()
                    GroupBox7batchdetails.Hide()
                    If incusiverate = 1 Then
                        ' Removes the tax already included in the rate: rate − rate×tax/(100+tax).
                        ' For example, 118 at 18% gives 118 − 118×18/118 = 100.
                        txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                    End If

                End If

            Else
                MsgBox("< Please Select Correct Batch >")
                GroupBox7batchdetails.Hide()
                txtproductname.Select()
            End If
        Else
        End If


    End Sub

    ''' <summary>
    ''' Typing in the batch grid (arrow keys do not raise KeyPress) refreshes the detail labels, as
    ''' clicking a cell does.
    ''' </summary>
    Private Sub DataGridView4batch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView4batch.KeyPress
        productbatchdetails()
    End Sub

    Private Sub ComboBox1_KeyDown1(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter hands the yellow highlight from ComboBox1 to the product field and moves focus
            ' there.
            ComboBox1.BackColor = Color.White
            txtproductname.BackColor = Color.Yellow
            txtproductname.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button6_KeyDown(sender As Object, e As KeyEventArgs) Handles Button6.KeyDown
    End Sub



    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
            GroupBox4.Hide()
        End If

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Shows the saleorderquick form as owned by this one. Button1 also pre-fills its name box
        ' with the product in the current POS row; Button7 does not.
        AddOwnedForm(saleorderquick)

        saleorderquick.Show()
        If DataGridView4posgride.CurrentRow IsNot Nothing Then
            saleorderquick.txtname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        AddOwnedForm(saleorderquick)

        saleorderquick.Show()
    End Sub

    Private Sub GroupBox7batchdetails_Enter(sender As Object, e As EventArgs) Handles GroupBox7batchdetails.Enter

    End Sub

    Private Sub chkbarcodebill_CheckedChanged(sender As Object, e As EventArgs) Handles chkbarcodebill.CheckedChanged
        ' Focus returns to the product field in both states; only the barcode box's visibility
        ' changes.
        If chkbarcodebill.Checked = True Then
            txtproductname.Select()
            txtbarcodeno.Show()
        Else
            txtbarcodeno.Hide()
            txtproductname.Select()
        End If
    End Sub

    Private Sub txtbarcodeno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim ds As DataSet
            Dim adp As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder
            Dim qur As String
            reader.Close()

            ds = New DataSet
            ' Looks up product name and sale tax by barcode. With no match the handler exits and
            ' the entry fields are left unchanged.
            qur = "select productname,saletax from productname  where barcodeno=?"
            adp = New OleDbDataAdapter(qur, cnt)
            adp.SelectCommand.Parameters.AddWithValue("?", txtbarcodeno.Text)
            cb = New OleDbCommandBuilder(adp)
            adp.Fill(ds, "productname")
            If ds.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If
            txtproductname.Text = ds.Tables(0).Rows(0).Item(0)
            txttaxper.Text = ds.Tables(0).Rows(0).Item(1)
            txtsalerate.Select()
            ' Quantity defaults to 1 before batch lookup. The batch query then overwrites product
            ' name, batch, MRP and rate from stockentry rows.
            txtqty.Text = 1


            cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            ' With several batches, each row overwrites the batch, MRP and rate fields, so the
            ' last row read wins and quantity is reset to 1 each time. A null batch number sets
            ' "-" but still takes the MRP and rate from the row.
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtbatchno.Text = "-"
                    txtmrp.Text = reader.Item(1).ToString()
                    txtsalerate.Text = reader.Item(2).ToString()
                Else
                    txtbatchno.Text = reader.Item(0)
                    txtmrp.Text = reader.Item(1)
                    txtsalerate.Text = reader.Item(2)
                    txtproductname.Text = reader.Item(3)
                    txtqty.Select()
                    txtqty.Text = 1
                End If
            End While
            reader.Close()

            ' Hides the product suggestion grid, since the product is now chosen by barcode.
            DataGridView3.Hide()
        Else

        End If
    End Sub

    Private Sub txtbarcodeno_TextChanged(sender As Object, e As EventArgs) Handles txtbarcodeno.TextChanged

    End Sub

    Private Sub CheckBox5_CheckedChanged_1(sender As Object, e As EventArgs) Handles ckhroundedoff.CheckedChanged
        Dim cvrnd As Integer
        Dim truncrnd As Integer
        ' roundoff is set to 2 just above, so only the whole-number branch below runs. The
        ' roundoff = 1 branch is not reached from here.
        roundoff = 2

        ' Bill = amount + tax − (discount + add/less); net = bill − returns. Both are recomputed
        ' on every toggle, whether rounding is being switched on or off.
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(Val(txtdisfooter.Text) + Val(txtaddless.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        ' netrnd keeps the unrounded net so that unchecking restores it exactly.
        netrnd = txtnetamt.Text

        If ckhroundedoff.Checked = True Then
            cvrnd = CInt(Val(txtnetamt.Text))



            If roundoff = 1 Then
                truncrnd = CInt(Math.Truncate(Val(txtnetamt.Text)))
                txtrounded.Text = Val(txtnetamt.Text) - truncrnd
                If Convert.ToDouble(netamount) < Val(txtnetamt.Text) Then
                    txtrounded.Text = Val(cvrnd) - Val(txtnetamt.Text)
                End If
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 2)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            ElseIf roundoff = 2 Then
                ' txtrounded ends up as the size of the change, without a sign for direction. Net
                ' 123.70: fraction 0.70 ≥ 0.5, CInt gives 124, so rounded = 124 − 123.70 = 0.30
                ' and net = 124. Net 123.30: fraction 0.30 stays as rounded, and net = 123.
                truncrnd = CInt(Math.Truncate(Val(txtnetamt.Text)))
                txtrounded.Text = Val(txtnetamt.Text) - truncrnd
                If Val(txtrounded.Text) >= 0.5 Then
                    txtrounded.Text = Val(cvrnd) - Val(txtnetamt.Text)
                End If
                ' CInt and Math.Round both round halves to even. So 124.50 gives net 124, and
                ' rounded = 124 − 124.50 = −0.5.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            End If

        Else
            txtnetamt.Text = netrnd
            txtrounded.Text = 0


        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellContentClick

    End Sub

    Private Sub RichTextBox2shipto_KeyDown(sender As Object, e As KeyEventArgs) Handles RichTextBox2shipto.KeyDown

        If e.KeyCode = Keys.End Then
            txtproductname.Select()
        End If
    End Sub

    Private Sub RichTextBox2shipto_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox2shipto.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub txtonline_TextChanged(sender As Object, e As EventArgs) Handles txtonline.TextChanged
        ' Recomputes the due amount whenever the online payment text changes, including each
        ' keystroke.
        dueamatshow()
    End Sub

    Private Sub DataGridView1sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1sale.KeyPress

    End Sub

    Private Sub chkpartymobno_CheckedChanged(sender As Object, e As EventArgs) Handles chkpartymobno.CheckedChanged
        If chkpartymobno.Checked = True Then

            txtmobileno.Select()
        Else

        End If
    End Sub



    Private Sub txtgstno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtgstno.KeyDown

    End Sub

    Private Sub txtgstno_TextChanged(sender As Object, e As EventArgs) Handles txtgstno.TextChanged

    End Sub



    Private Sub cmbgodownbranchname_GotFocus(sender As Object, e As EventArgs) Handles cmbgodownbranchname.GotFocus


    End Sub

    Private Sub cmbgodownbranchname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbgodownbranchname.KeyDown
        ' Enter clears the tax field's highlight and moves to Button6. End runs middlecal() with
        ' focus left in place.
        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White
            Button6.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        Else


        End If
    End Sub

    Private Sub cmbgodownbranchname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbgodownbranchname.SelectedIndexChanged

    End Sub

    Private Sub cmbsalesman_GotFocus(sender As Object, e As EventArgs) Handles cmbsalesman.GotFocus
        ' Opens the salesman list as soon as the box gains focus.
        cmbsalesman.DroppedDown = True

    End Sub

    Private Sub cmbsalesman_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbsalesman.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 opens the ledger entry form preset to the PERSON group with Button2 and Button3
            ' hidden. F5 then reloads the list, so a newly added person appears.
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "PERSON"
        ElseIf e.KeyCode = Keys.F5 Then
            Try
                cmbsalesman.Items.Clear()
                ' Only accounts in the PERSON group are listed, each name once. The list is
                ' cleared first so repeated F5 presses do not duplicate entries.
                cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='PERSON' ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbsalesman.Items.Add(reader.Item(0))
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbsalesman_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbsalesman.SelectedIndexChanged

    End Sub

    Private Sub txtbatchno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbatchno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter skips the MRP field when it is disabled and goes straight to the sale rate.
            If txtmrp.Enabled = False Then
                txtsalerate.Select()
            Else
                txtmrp.Select()
            End If

        Else

        End If
    End Sub

    Private Sub txtbatchno_TextChanged(sender As Object, e As EventArgs) Handles txtbatchno.TextChanged

    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            ' The print format can only be chosen while CheckBox6 is checked. Enabling it also
            ' moves focus to the format box.
            cmbformatname.Enabled = True
            cmbformatname.Select()
        Else
            cmbformatname.Enabled = False
        End If

    End Sub
End Class
