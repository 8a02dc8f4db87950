' Handles the batch, barcode, rounding and keyboard-navigation events of the sale form and fills
' its entry fields from the stockentry, purchaseentrydetail and productname tables. The handlers
' share the form-level cmd and reader on the connection cnt, and each closes its reader before cnt
' runs the next query. Picking a row in the batch grid, or entering a barcode, copies batch
' number, MRP and sale rate into the entry boxes. Focus then moves through MRP, sale rate,
' quantity and godown toward Button6. The round-off handler rebuilds the net amount from the
' footer boxes and keeps the unrounded value so unchecking can restore it.
Imports System.Math
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While CheckBox3 is unchecked, each key-up refreshes stock and rates for the product named in
    ''' column 0 of the current row.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyUp
        If CheckBox3.Checked = False Then
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader

                ' SUM returns a single row, so this loop runs once; no stock rows give DBNull,
                ' which shows 0 and leaves column 1 unchanged.
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        Label57.Text = "Item Stock : " & 0

                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader(0)
                    End If
                End While


                reader.Close()

                ' Every stockentry row for the product is read in turn, so the last row's sale
                ' rate (column 3) and purchase rate (column 4) remain.
                cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader

                While reader.Read
                    ' Only the sale rate is tested for DBNull; when it is null, both rate cells
                    ' are set to 0.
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
        ' Runs on every key-up, even when CheckBox3 is checked or the grid is empty.
        iteminfodetals()
    End Sub

    Private Sub DataGridView4batch_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4batch.CellClick

        ' Clicking a batch cell refreshes the purchase labels for that batch.
        productbatchdetails()


    End Sub



    Private Sub DataGridView4batch_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4batch.CellContentClick

    End Sub

    ''' <summary>
    ''' Fills the purchase labels for the product in txtproductname and the batch in column 0 of the
    ''' batch grid's current row; any error is shown in a message box.
    ''' </summary>
    Public Sub productbatchdetails()

        Try
            ' Labels are reset first, so a batch with no purchase rows keeps these placeholders.
            lbldisper.Text = "0"
            lblbillno.Text = "-"
            lblenteyno.Text = "-"
            lblsupplier.Text = "-"
            lblcompany.Text = "-"
            lbldate.Text = "-"
            cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and " _
                                       & "batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView4batch.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader

            ' The reader only tests whether rows exist; it is closed before the adapter reuses
            ' cnt.
            If reader.HasRows = True Then
                reader.Close()
                Dim dt As New DataSet
                ' The second and fifth columns are literal 0, so the bill number and company
                ' labels show 0 whenever a row is found.
                Dim sql = "select disper1,0,entryno,accountname,0,invdate from purchaseentrydetail where productname=? and " _
                        & "batchno=?"
                Dim adp = New OleDbDataAdapter(sql, cnt)
                adp.SelectCommand.Parameters.AddWithValue("@productname", txtproductname.Text)
                adp.SelectCommand.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView4batch.CurrentRow.Cells(0).Value))
                Dim builder = New OleDbCommandBuilder(adp)
                adp.Fill(dt, "purchaseentrydetail")
                ' Only the first matching purchase row is shown, even when several rows share the
                ' product and batch.
                lbldisper.Text = dt.Tables(0).Rows(0).Item(0)
                lblbillno.Text = dt.Tables(0).Rows(0).Item(1)
                lblenteyno.Text = dt.Tables(0).Rows(0).Item(2)
                lblsupplier.Text = dt.Tables(0).Rows(0).Item(3)
                lblcompany.Text = dt.Tables(0).Rows(0).Item(4)
                lbldate.Text = dt.Tables(0).Rows(0).Item(5)
            Else
                reader.Close()

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Escape closes the batch panel; Enter copies the chosen batch into the entry boxes and moves
    ''' focus.
    ''' </summary>
    Private Sub DataGridView4batch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4batch.KeyDown

        If e.KeyCode = Keys.Escape Then
            GroupBox7batchdetails.Hide()
            DataGridView4posgride.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If DataGridView4batch.Rows.Count > 0 Then


                ' Grid columns are read by position: 0 batch number, 1 stock, 2 MRP, 3 sale rate.
                txtbatchno.Text = DataGridView4batch.CurrentRow.Cells(0).Value
                txtmrp.Text = DataGridView4batch.CurrentRow.Cells(2).Value
                txtsalerate.Text = DataGridView4batch.CurrentRow.Cells(3).Value
                ' salerateitem keeps the raw rate, so the inclusive-rate conversion below still
                ' has it after a "0" rate is blanked.
                salerateitem = DataGridView4batch.CurrentRow.Cells(3).Value
                ' With CheckBox5 checked, the godown is read for this product and batch; if
                ' several rows match, the last one read wins.
                If CheckBox5.Checked = True Then
                    cmd = New OleDbCommand("select godownbranch from purchaseentrydetail where productname=? and " _
                                           & "batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView4batch.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader

                    While reader.Read
                        cmbgodownbranchname.Text = Convert.ToString(reader(0))


                    End While
                    reader.Close()

                End If

                ' A zero rate or MRP is shown as an empty box, so the user types a value instead
                ' of editing 0.
                If txtsalerate.Text = "0" Then
                    txtsalerate.Text = ""
                End If
                If txtmrp.Text = "0" Then
                    txtmrp.Text = ""
                End If
                lblstocktotal.Text = DataGridView4batch.CurrentRow.Cells(1).Value


                DataGridView4batch.Hide()
                GroupBox7batchdetails.Hide()


                ' stopcursor decides which box receives focus; any other value leaves focus
                ' unchanged and may convert the rate.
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
                        ' Strips the tax share out of a tax-inclusive rate: a rate of 118 with 18
                        ' percent tax gives 118 - 118*18/118 = 100.
                        txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                    End If
                End If
            Else
                ' An empty batch grid shows this message and returns focus to the product name.
                MsgBox("< Please Select Correct Batch >")
                GroupBox7batchdetails.Hide()
                txtproductname.Select()
            End If
        End If

    End Sub

    Private Sub DataGridView4batch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4batch.KeyPress

        ' Every key typed in the batch grid refreshes the purchase labels, as a click does.
        productbatchdetails()

    End Sub


    ''' <summary>
    ''' Enter moves the yellow highlight from ComboBox1 to the product name box.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox1.BackColor = Color.White
            txtproductname.BackColor = Color.Yellow
            txtproductname.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button6.KeyDown

    End Sub

    ''' <summary>
    ''' Tests CheckBox4, not CheckBox5: when it is checked, the item group box replaces GroupBox4;
    ''' otherwise nothing changes.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
            GroupBox4.Hide()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Opens saleorderquick as a form owned by this one, passing the product name from the current
    ''' POS grid row.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()

        ' With no rows in the grid, CurrentRow is Nothing and the name is left as is.
        If DataGridView4posgride.CurrentRow IsNot Nothing Then
            saleorderquick.txtname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()


    End Sub

    Private Sub GroupBox7batchdetails_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7batchdetails.Enter

    End Sub

    ''' <summary>
    ''' Shows the barcode box only in barcode billing mode; focus returns to the product name either
    ''' way.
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

    ''' <summary>
    ''' Enter looks up a product by barcode, then fills its batch, MRP and sale rate from stock,
    ''' with quantity 1.
    ''' </summary>
    Private Sub txtbarcodeno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Closes whatever reader the shared field holds before this handler queries cnt.
            reader.Close()
            Dim dt As New DataSet
            Dim sql = "select productname,saletax from productname  where barcodeno=?"
            Dim adp = New OleDbDataAdapter(sql, cnt)
            adp.SelectCommand.Parameters.AddWithValue("@barcodeno", txtbarcodeno.Text)
            Dim builder = New OleDbCommandBuilder(adp)
            adp.Fill(dt, "productname")
            ' An unknown barcode returns no row, and the handler then leaves the fields as they
            ' are.
            If dt.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If
            ' Only the first product carrying this barcode is used.
            txtproductname.Text = dt.Tables(0).Rows(0).Item(0)
            txttaxper.Text = dt.Tables(0).Rows(0).Item(1)
            txtsalerate.Select()
            txtqty.Text = 1

            ' Each stock row for the product overwrites the boxes, so the last row read sets
            ' batch, MRP and rate.
            cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
            reader = cmd.ExecuteReader

            While reader.Read
                ' A null batch number shows "-" but still takes the MRP and rate from the row.
                If IsDBNull(reader(0)) = True Then
                    txtbatchno.Text = "-"
                    txtmrp.Text = reader(1).ToString()
                    txtsalerate.Text = reader(2).ToString()

                Else
                    ' A row with a batch number also puts focus on the quantity box; if every row
                    ' has a null batch, focus stays on the sale rate.
                    txtbatchno.Text = reader(0)
                    txtmrp.Text = reader(1)
                    txtsalerate.Text = reader(2)
                    txtproductname.Text = reader(3)
                    txtqty.Select()
                    txtqty.Text = 1
                End If
            End While

            reader.Close()
            ' Hides DataGridView3 once the barcode has filled the entry.
            DataGridView3.Hide()
        Else

        End If
    End Sub

    Private Sub txtbarcodeno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbarcodeno.TextChanged

    End Sub

    ''' <summary>
    ''' Recomputes the bill and net amounts whenever round-off is toggled, then rounds the net or
    ''' restores it.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckhroundedoff.CheckedChanged
        ' roundoff is set to 2 on every call, so the whole-rupee branch below is the one taken.
        roundoff = 2

        ' Bill amount is items plus tax plus add/less minus footer discount; net is the bill less
        ' returns.
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(Val(txtdisfooter.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        ' netrnd saves the unrounded net, which is written back when the box is unchecked.
        netrnd = txtnetamt.Text
        If ckhroundedoff.Checked = True Then
            ' Math.Round on a Double rounds halves to even, so 122.5 gives 122 and 123.5 gives
            ' 124.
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
                ' For a net of 123.60: k is 123 and the fraction 0.6 is at least 0.50, so rounded
                ' becomes 124 - 123.6 = 0.4 and net becomes 124.
                k = Math.Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - k
                ' Below 0.50 the fraction stays as the rounded amount: 123.40 shows 0.4 and a net
                ' of 123, with no sign to mark the reduction.
                If Val(txtrounded.Text) >= 0.50 Then

                    txtrounded.Text = Val(i) - Val(txtnetamt.Text)

                End If
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)

            End If
        Else
            ' Unchecking restores the saved unrounded net and clears the rounded amount.
            txtnetamt.Text = netrnd
            txtrounded.Text = 0
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellContentClick

    End Sub

    Private Sub RichTextBox2shipto_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2shipto.KeyDown
        If e.KeyCode = Keys.End Then
            txtproductname.Select()
        End If
    End Sub

    Private Sub RichTextBox2shipto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2shipto.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub txtonline_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtonline.TextChanged
        ' The due amount is recalculated on every change to the online payment box.
        dueamatshow()
    End Sub

    Private Sub DataGridView1sale_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1sale.KeyPress

    End Sub

    Private Sub chkpartymobno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkpartymobno.CheckedChanged
        If chkpartymobno.Checked Then
            txtmobileno.Select()

        Else

        End If
    End Sub

    Private Sub txtgstno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgstno.KeyDown

    End Sub

    Private Sub txtgstno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgstno.TextChanged

    End Sub

    Private Sub cmbgodownbranchname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgodownbranchname.GotFocus

    End Sub

    ''' <summary>
    ''' Enter passes focus to Button6; End runs middlecal instead.
    ''' </summary>
    Private Sub cmbgodownbranchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgodownbranchname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttaxper.BackColor = Color.White
            Button6.Select()
        ElseIf e.KeyCode = Keys.End Then

            middlecal()
        End If
    End Sub


    Private Sub cmbgodownbranchname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgodownbranchname.SelectedIndexChanged

    End Sub

    Private Sub cmbsalesman_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsalesman.GotFocus
        ' Focusing the salesman box opens its list at once.
        cmbsalesman.DroppedDown = True
    End Sub

    Private Sub cmbsalesman_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsalesman.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
        ElseIf e.KeyCode = 114 Then
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "PERSON"
        ElseIf e.KeyCode = 116 Then
            Try
                ' The list is cleared first, so a reload never adds names twice.
                cmbsalesman.Items.Clear()
                cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='PERSON' ", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read

                    cmbsalesman.Items.Add(reader(0))
                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub


    Private Sub cmbsalesman_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsalesman.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter goes to the MRP box, or to the sale rate when MRP is disabled.
    ''' </summary>
    Private Sub txtbatchno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatchno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtmrp.Enabled = False Then
                txtsalerate.Select()
            Else
                txtmrp.Select()

            End If
        Else

        End If
    End Sub

    Private Sub txtbatchno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbatchno.TextChanged

    End Sub

    ''' <summary>
    ''' The format combo can be used only while CheckBox6 is checked.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            cmbformatname.Enabled = True
            cmbformatname.Select()
        Else
            cmbformatname.Enabled = False
        End If
    End Sub

End Class
