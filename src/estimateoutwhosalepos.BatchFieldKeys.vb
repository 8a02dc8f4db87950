' Keyboard handlers for this billing form. Enter moves focus along a fixed field chain, painting
' the left field white and the next one yellow. The End key, Button5, Button6 and the
' serial-number box all end in middlecal. Grid pickers and barcode lookups fill the item fields.
' The round-off checkbox recomputes the footer totals. Handlers share the form's cnt connection
' and its cmd and reader fields, so each reader is closed before the next command runs on cnt.
Imports System.Data
Imports System.Data.OleDb
Imports System.math
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape closes the batch picker and returns to the main grid. Enter copies the current batch
    ''' row into the item fields: cell 0 is the batch, 1 the stock shown in lblstocktotal, 2 the MRP
    ''' and 3 the sale rate. salerateitem keeps the raw cell 3 value even when the textbox is later
    ''' blanked.
    ''' </summary>
    Private Sub DataGridView4batch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4batch.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox7batchdetails.Hide()

            DataGridView4posgride.Select()
        End If
        If e.KeyCode = Keys.Enter Then

            If DataGridView4batch.Rows.Count > 0 Then
                txtbatchno.Enabled = False

                txtbatchno.Text = DataGridView4batch.CurrentRow.Cells(0).Value
                txtmrp.Text = DataGridView4batch.CurrentRow.Cells(2).Value
                txtsalerate.Text = DataGridView4batch.CurrentRow.Cells(3).Value
                salerateitem = DataGridView4batch.CurrentRow.Cells(3).Value
                ' With godown/branch mode on, the branch is looked up from purchase rows for this
                ' product and batch. If several rows match, the last one read sets the combo text.
                ' If none match, the combo keeps its old text.
                If chkgodownbranch.Checked = True Then
                    cmd = New OleDbCommand("select godownbranch from purchaseentrydetail where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4batch.CurrentRow.Cells(0).Value))

                    reader = cmd.ExecuteReader
                    While reader.Read
                        cmbgodownbranchname.Text = Convert.ToString(reader(0))
                    End While

                    reader.Close()

                End If

                ' Only the exact text "0" is blanked, so a value such as "0.00" stays as it is.
                If txtsalerate.Text = "0" Then

                    txtsalerate.Text = ""
                End If
                If txtmrp.Text = "0" Then
                    txtmrp.Text = ""
                End If
                lblstocktotal.Text = DataGridView4batch.CurrentRow.Cells(1).Value

                ' Focus moves to sale rate before the grid and its group box are hidden.
                txtsalerate.Select()
                DataGridView4batch.Hide()

                GroupBox7batchdetails.Hide()

            Else
                ' An empty batch grid shows a message and sends the user back to product name.
                MsgBox("< Please Select Correct Batch >")

                GroupBox7batchdetails.Hide()
                txtproductname.Select()

            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Every key press in the batch grid calls productbatchdetails, including the keys handled by
    ''' KeyDown above.
    ''' </summary>
    Private Sub DataGridView4batch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4batch.KeyPress
        productbatchdetails()
    End Sub

    ''' <summary>
    ''' Enter leaves the combo for product name and applies the white/yellow highlight used along
    ''' the chain.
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
    ''' Shows the item group box and hides GroupBox4, but only when CheckBox4 is ticked. It reads
    ''' CheckBox4, not CheckBox5.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
            GroupBox4.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Opens saleorderquick as an owned form, which stays above this form. It copies the first cell
    ''' of the main grid's current row into that form's name box when a row is current.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
        If DataGridView4posgride.CurrentRow IsNot Nothing Then
            saleorderquick.txtname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub GroupBox7batchdetails_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7batchdetails.Enter

    End Sub

    ''' <summary>
    ''' Shows or hides the barcode box. Focus goes to product name in both cases.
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
    ''' Enter looks up a product by barcode. The shared reader is closed first so the new query can
    ''' run on cnt.
    ''' </summary>
    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            reader.Close()

            Dim ds As New DataSet
            Dim sql01 As String = "select productname,saletax from productname  where barcodeno=?"
            Dim da01 As New OleDbDataAdapter(sql01, cnt)
            da01.SelectCommand.Parameters.AddWithValue("?", txtbarcodeno.Text)
            Dim cb01 As New OleDbCommandBuilder(da01)
            da01.Fill(ds, "productname")
            ' With no barcode match the handler returns and leaves every field as it was. With
            ' several matches only the first row's name and tax rate are used.
            If ds.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If
            txtproductname.Text = ds.Tables(0).Rows(0).Item(0)
            txttaxper.Text = ds.Tables(0).Rows(0).Item(1)

            ' Quantity defaults to 1 and focus goes to sale rate. A non-NULL batch row below moves
            ' focus on to quantity.
            txtsalerate.Select()
            txtqty.Text = 1

            ' Every stock row for the product is read in turn and overwrites the fields. With
            ' batches B1 then B2, the fields end up showing B2's batch, MRP and rate.
            cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                ' A NULL batch shows "-" but still takes the MRP and sale rate from the row.
                If IsDBNull(reader(0)) Then

                    txtbatchno.Text = "-"
                    txtmrp.Text = reader(1).ToString()
                    txtsalerate.Text = reader(2).ToString()

                Else
                    txtbatchno.Text = reader(0)

                    txtmrp.Text = reader(1)
                    txtsalerate.Text = reader(2)
                    txtproductname.Text = reader(3)
                    txtqty.Select()
                    txtqty.Text = 1
                End If


            End While
            reader.Close()
            ' The item grid is hidden once the fields are filled.
            DataGridView3.Hide()
        Else

        End If

    End Sub

    Private Sub txtbarcodeno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbarcodeno.TextChanged

    End Sub

    ''' <summary>
    ''' Recomputes the bill: amount + tax + add/less − discount goes to lblbillamt, and net is that
    ''' total minus returns. roundoff is set to 2 on every call, so a ticked box takes the ElseIf
    ''' roundoff = 2 branch.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckhroundedoff.CheckedChanged

        roundoff = 2
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(Val(txtdisfooter.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        ' netrnd keeps the unrounded net so that unticking the box can restore it.
        netrnd = txtnetamt.Text
        Dim rndnet As Integer
        If ckhroundedoff.Checked = True Then
            Dim fractv As Decimal
            ' Assigning a Double to an Integer rounds to the nearest whole number, using banker's
            ' rounding at .5.
            rndnet = Val(txtnetamt.Text)
            If roundoff = 1 Then
                Dim fractvup As Integer
                fractvup = Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - fractvup
                If CType(netamount, Double) < (Val(txtnetamt.Text)) Then
                    txtrounded.Text = (Val(rndnet)) - Val(txtnetamt.Text)
                End If
                txtnetamt.Text = Round(Val(txtnetamt.Text), 2)
                txtrounded.Text = Round((Val(txtrounded.Text)), 2)
            ElseIf roundoff = 2 Then
                Dim fractvdown As Integer
                fractvdown = Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - fractvdown
                If (Val(txtrounded.Text)) >= 0.5 Then
                    txtrounded.Text = (Val(rndnet)) - Val(txtnetamt.Text)
                End If
                txtnetamt.Text = Round((Val(txtnetamt.Text)), 0)
                txtrounded.Text = Round(Val(txtrounded.Text), 2)
            End If
        Else

            ' Unticked: the unrounded net comes back and the round-off amount is zeroed.
            txtnetamt.Text = (netrnd)

            txtrounded.Text = 0
        End If


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellContentClick

    End Sub

    Private Sub RichTextBox2shipto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2shipto.KeyDown
        ' The End key in the ship-to box jumps straight to product name.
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
        ' Any change to the online amount calls dueamatshow. txtcash does the same below.
        dueamatshow()
    End Sub

    Private Sub chkpartymobno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkpartymobno.CheckedChanged
        If chkpartymobno.Checked = True Then
            txtmobileno.Select()
        Else

        End If
    End Sub

    Private Sub cmbsalesman_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsalesman.GotFocus

        ' The salesman list opens as soon as the combo gets focus.
        cmbsalesman.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves to product name. F3 opens the account-entry form preset to group PERSON, with
    ''' Button2 and Button3 hidden. F5 reloads the salesman list.
    ''' </summary>
    Private Sub cmbsalesman_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsalesman.KeyDown

        If e.KeyCode = Keys.Enter Then
            cmbsalesman.BackColor = Color.White
            txtproductname.Select()

        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "PERSON"

        ElseIf e.KeyCode = Keys.F5 Then


            Try
                ' The list is cleared before reloading so that repeated F5 presses do not
                ' duplicate names. DISTINCT in the query keeps each PERSON account name once, and
                ' any error is shown as a message box.
                cmbsalesman.Items.Clear()
                cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='PERSON' ", cnt)

                reader = cmd.ExecuteReader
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

    Private Sub cmbgodownbranchname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgodownbranchname.GotFocus

    End Sub

    ''' <summary>
    ''' Enter moves focus to Button6. End calls middlecal directly.
    ''' </summary>
    Private Sub cmbgodownbranchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgodownbranchname.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgodownbranchname.BackColor = Color.White
            Button6.Select()


        ElseIf e.KeyCode = Keys.End Then
            middlecal()


        End If

    End Sub

    Private Sub cmbgodownbranchname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgodownbranchname.SelectedIndexChanged

    End Sub

    Private Sub GroupBox8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox8.Enter

    End Sub

    Private Sub txtbatchno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatchno.KeyDown

        ' Enter goes to MRP when it is editable and skips straight to sale rate when it is not.
        If e.KeyCode = Keys.Enter Then
            If txtmrp.Enabled <> True Then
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
    ''' Clears the serial-number flag, closes the serial box and calls middlecal.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub

    ''' <summary>
    ''' When pointofsaleserial is 1, the serial box opens for entry and middlecal waits until the
    ''' End key in RichTextBox1. Any other value calls middlecal at once.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        If pointofsaleserial = 1 Then
            chkitemserialno.Checked = True
            GroupBox2.Show()
            RichTextBox1.Select()
        Else
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    Private Sub DataGridView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView3.KeyPress
        ' Any key press in the item grid shows the item group box.
        GroupBox7item.Show()
    End Sub

    Private Sub DateTimePicker3entry_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        ' Escape asks whether to close the form. Answering No leaves it open with nothing changed.
        If e.KeyCode = Keys.Escape Then
            Dim msg9 As Integer
            msg9 = MsgBox("Do You Want To Close Or Back", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If msg9 = vbYes Then
                Me.Close()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Unticking round-off runs its CheckedChanged handler when the box was ticked, which
            ' restores the unrounded net.
            ckhroundedoff.Checked = False
            ' If the entry date differs from DateTimePicker1, the change must be confirmed.
            ' Answering No keeps focus on the date.
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then
            Else
                Dim msg9 As Integer
                msg9 = MsgBox("Do You Want To Change Date", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                If msg9 = vbNo Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If
            End If
            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
        Else
        End If
    End Sub

    Private Sub RichTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    Private Sub cmbbilltype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbilltype.SelectedIndexChanged
        ' Only the exact text "Cash" disables the cash and online boxes. Any other bill type
        ' enables both and focuses cash.
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False
        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub

    Private Sub cmbonlinetype_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbonlinetype.KeyDown
        ' Enter moves from online type to the online amount, continuing the chain cash, online
        ' type, online amount.
        If e.KeyCode = Keys.Enter Then
            txtonline.Select()
        Else
        End If
    End Sub

    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress2.KeyDown
        ' Escape steps back to address1. Enter moves forward to mobile number.
        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Lets through digits (codes 48–57), backspace (8) and a single '.' (46). A second '.' is
    ''' rejected because the text already holds one. The same filter is repeated for the discount,
    ''' quantity, MRP, sale-rate and tax boxes below.
    ''' </summary>
    Private Sub txtamount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtamount.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And Me.txtamount.Text.Contains(".") Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Enter converts cases to quantity using Label61 as units per case: 3 cases × 12 gives 36. An
    ''' empty case box becomes 0. A zero or empty Label61 shows a warning, but quantity is still
    ''' set, to 0.
    ''' </summary>
    Private Sub txtcasename_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcasename.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtcasename.Text = "" Then
                txtcasename.Text = 0
            End If
            If Label61.Text = "0" Or Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            ' Val treats text that is not numeric as 0, so either factor being blank gives a
            ' quantity of 0.
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            txtcasename.BackColor = Color.White
            txtqty.Select()
        End If
    End Sub

    Private Sub txtcash_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcash.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves from cash to the online type combo.
            cmbonlinetype.Select()
        Else
        End If
    End Sub

    Private Sub txtcash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcash.TextChanged
        ' Any change to the cash amount calls dueamatshow, the same as the online box.
        dueamatshow()
    End Sub

    ''' <summary>
    ''' Enter moves from discount amount to tax %. End calls middlecal, as on the other item fields.
    ''' </summary>
    Private Sub txtdisamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisamt.BackColor = Color.White
            txttaxper.BackColor = Color.Yellow
            txttaxper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    ''' <summary>
    ''' The same digit, backspace and single-dot filter as txtamount.
    ''' </summary>
    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from discount % to discount amount.
    ''' </summary>
    Private Sub txtdisper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdisper.BackColor = Color.White
            txtdisamt.BackColor = Color.Yellow
            txtdisamt.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from free quantity to discount %.
    ''' </summary>
    Private Sub txtfreeqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtfreeqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtfreeqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub txtmrp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        ' Enter moves from MRP to sale rate.
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        Else
        End If
    End Sub

    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtmrp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged
        ' The item grid is hidden whenever MRP text changes, including when the batch picker or a
        ' barcode lookup sets it.
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When freeqty is 1, quantity is followed by free quantity. Otherwise the chain goes
            ' straight to discount %.
            If freeqty = 1 Then
                txtfreeqty.BackColor = Color.Yellow
                txtqty.BackColor = Color.White
                txtfreeqty.Select()
                Exit Sub
            End If
            txtqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            Call middlecal()
        End If
    End Sub

    ''' <summary>
    ''' The same digit, backspace and single-dot filter, applied to quantity.
    ''' </summary>
    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same filter, applied to sale rate.
    ''' </summary>
    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same filter, applied to tax %.
    ''' </summary>
    Private Sub txttaxper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttaxper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txttaxper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

End Class
