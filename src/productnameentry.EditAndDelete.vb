' Loads, edits and deletes product master rows through the class-wide OLE DB connection cnt, and
' drives keyboard navigation and numeric-only entry on the form's fields. Clicking a search-grid
' row copies the matching productname record into the controls and switches the buttons to edit
' mode. Button3 deletes the product from productname, medicinemoreinfo and stockentry, but only if
' stockentry has no row with that name, and then logs the action in userwork. The search grid is
' refilled from productname on every name change while CheckBox1 is checked. The handlers share
' the class-level cmd and reader, and each one closes reader before issuing its next command on
' cnt.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1showitem.CellContentClick

        ' Everything below runs only on Yes; answering No leaves the form and buttons untouched.
        If MsgBox("DO YOU WANT TO EDIT -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Showing Button1 and Button3 and hiding Button7 puts the form in edit mode; a
                ' successful delete reverses this.
                Button1.Show()
                Button3.Show()
                Button7.Hide()
                Dim dataset As New DataSet
                Dim dataadopter As OleDb.OleDbDataAdapter
                Dim cmdbuilder As OleDb.OleDbCommandBuilder
                Dim str As String 'ye var ji se value ayegi
                str = "select * from productname where serialno=?"
                dataadopter = New OleDbDataAdapter(str, cnt)
                ' Cells(1) is the serial number because cmbproductname_TextChanged adds grid rows
                ' as (productname, serialno).
                dataadopter.SelectCommand.Parameters.AddWithValue("?", DataGridView1showitem.CurrentRow.Cells(1).Value)
                cmdbuilder = New OleDbCommandBuilder(dataadopter)
                ' If no row matches, Rows(0) below throws, and the Catch shows the message, so the
                ' fields keep their old values.
                dataadopter.Fill(dataset, "productname")
                ' Columns are read by ordinal position, so this mapping depends on the table's
                ' column order; ordinals 19 to 21 are skipped. A DBNull in any column throws here
                ' and leaves the later fields unfilled.
                txtserialno.Text = dataset.Tables(0).Rows(0)(0)
                cmbgroup.Text = dataset.Tables(0).Rows(0)(1)
                cmbproductname.Text = dataset.Tables(0).Rows(0)(2)
                ' The name is also kept in txtproductnamedit, which the delete handler writes to
                ' the userwork log.
                txtproductnamedit.Text = dataset.Tables(0).Rows(0)(2)
                txtcompanyname.Text = dataset.Tables(0).Rows(0)(3)
                txtmfg.Text = dataset.Tables(0).Rows(0)(4)
                cmbunit.Text = dataset.Tables(0).Rows(0)(5)
                txtpack1.Text = dataset.Tables(0).Rows(0)(6)
                txtpack2loose.Text = dataset.Tables(0).Rows(0)(7)
                ' txtoldpack keeps the loaded loose-pack value beside the editable txtpack2loose.
                txtoldpack.Text = dataset.Tables(0).Rows(0)(7)
                txthsncode.Text = dataset.Tables(0).Rows(0)(8)
                cmbpurtax.Text = dataset.Tables(0).Rows(0)(9)
                cmbsaletax.Text = dataset.Tables(0).Rows(0)(10)
                cmbmedicine.Text = dataset.Tables(0).Rows(0)(11)
                cmbdays.Text = dataset.Tables(0).Rows(0)(12)
                cmbtime.Text = dataset.Tables(0).Rows(0)(13)
                cnbdose.Text = dataset.Tables(0).Rows(0)(14)
                txtbarcodeno.Text = dataset.Tables(0).Rows(0)(15)
                txtboxqty.Text = dataset.Tables(0).Rows(0)(16)
                txtcomposition.Text = dataset.Tables(0).Rows(0)(17)
                txtminqty.Text = dataset.Tables(0).Rows(0)(18)
                txtsalerate.Text = dataset.Tables(0).Rows(0)(22)
                txtcessper.Text = dataset.Tables(0).Rows(0)(23)
                txtcessamt.Text = dataset.Tables(0).Rows(0)(24)
                txtrackno.Text = dataset.Tables(0).Rows(0)(25)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Deletion is refused while any stockentry row still carries this product name.
        cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbproductname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Text comparison ignores case, so any row the query returns counts as a match, and
            ' the first match ends the handler.
            If StrComp(reader(0), cmbproductname.Text, CompareMethod.Text) = 0 Then
                ' The reader is closed before the early exit so the shared reader is not left open
                ' on cnt.
                reader.Close()
                MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK. ->")
                Exit Sub
            End If
        Loop
        reader.Close()
        ' Although worded as a success message, this is a Yes/No confirmation, and nothing is
        ' deleted unless Yes is chosen.
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Rows are matched by product name, not serial number, so every row with that name
                ' is removed. The three deletes run separately without a transaction, so if a
                ' later one fails, the earlier ones stay done and the Catch reports the error.
                cmd = New OleDbCommand("delete from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbproductname.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from medicinemoreinfo where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbproductname.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbproductname.Text)
                cmd.ExecuteNonQuery()
                ' Only the current grid row is removed; the grid is not re-queried.
                DataGridView1showitem.Rows.Remove(DataGridView1showitem.CurrentRow)
                Button1.Hide()
                Button3.Hide()
                Button7.Show()
                ' The next serial number is the highest existing one plus one, e.g. max 41 gives
                ' 42. An empty table makes max NULL, which falls back to 1.
                cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        txtserialno.Text = 1
                    Else
                        txtserialno.Text = reader(0)
                    End If
                Loop
                reader.Close()
                'put on userwork
                cmd = New OleDbCommand("insert into userwork values('PRODUCT','DELETE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", CStr(0))
                cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.Parameters.AddWithValue("?", CStr(0))
                cmd.Parameters.AddWithValue("?", txtproductnamedit.Text)
                cmd.Parameters.AddWithValue("?", CStr(0))
                cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
                cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.ExecuteNonQuery()
                ' Resets the entry fields to their defaults for a fresh product.
                cmbgroup.Text = "GENERAL"
                cmbproductname.Text = ""
                txtcompanyname.Text = ""
                txtmfg.Text = " "
                cmbunit.Text = "PCS"
                txtpack1.Text = 1
                txtpack2loose.Text = 2
                txthsncode.Text = 0
                cmbmedicine.Text = 0
                cmbdays.Text = 0
                cmbtime.Text = 0
                cnbdose.Text = 0
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyDown
        ' F4 opens an owned lookup form titled UPDATE, bound to the ds table stockentrywho, and
        ' sets the shared sign flag to 0.
        If e.KeyCode = Keys.F4 Then
            Dim item As New inventoryproductlistcnwho
            Me.AddOwnedForm(item)
            item.Show()
            item.Label1.Text = "UPDATE"
            item.DataGridView1.DataSource = ds.Tables("stockentrywho")
            item.DataGridView1.Columns(0).Width = 500
            sign = 0
        End If
        If e.KeyCode = Keys.Enter Then
            ' An empty name shows the owned alert and keeps focus. Otherwise the finished field
            ' turns AliceBlue and the next one, company name, turns LightGray as it takes focus.
            If cmbproductname.Text = "" Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Product Name"
                cmbproductname.Select()
            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        Else

        End If
    End Sub

    Private Sub cmbproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbproductname.KeyPress
        stopkey(sender, e)
    End Sub

    Private Sub cmbproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductname.TextChanged
        ' Live search runs only while CheckBox1 is checked. Each change clears the grid and reruns
        ' the LIKE query with wildcards on both sides, so typing PARA lists every name containing
        ' PARA.
        If CheckBox1.Checked = True Then
            Try
                DataGridView1showitem.Rows.Clear()
                cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Rows are added as (name, serial), the order the cell-click handler reads
                    ' back.
                    DataGridView1showitem.Rows.Add(reader(0), reader(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The search grid is visible only while live search is enabled.
        If CheckBox1.Checked = True Then
            DataGridView1showitem.Show()
        Else
            DataGridView1showitem.Hide()
        End If
    End Sub

    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' An empty field or a single space counts as missing.
            If txtbarcodeno.Text = "" Or txtbarcodeno.Text = " " Then
                MsgBox("<-- Please Enter Barcode No -->")
                txtbarcodeno.Select()
            Else
                ' With CheckBox3 checked, focus moves on to the batch field; otherwise it skips to
                ' the sale rate.
                If CheckBox3.Checked = True Then
                    txtbarcodeno.BackColor = Color.AliceBlue
                    cmbmedicine.BackColor = Color.LightGray
                    txtbatch.Select()
                Else
                    txtsalerate.Select()
                End If

            End If

        Else
        End If
    End Sub


    ''' <summary>
    ''' KeyPress fires before the typed key reaches Text, so the prefix search uses the text as it
    ''' stood before this key. With 89 entered, typing 0 still searches 89%.
    ''' </summary>
    Private Sub txtbarcodeno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbarcodeno.KeyPress
        DataGridView3composition.Show()
        DataGridView2.Hide()
        DataGridView3composition.Rows.Clear()
        cmd = New OleDbCommand("select barcodeno,productname from productname where barcodeno like ?", cnt)
        cmd.Parameters.AddWithValue("?", txtbarcodeno.Text & "%")
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Each suggestion is a single cell combining barcode and name as "barcode - name".
            DataGridView3composition.Rows.Add(reader(0) & " - " & reader(1) & "")
        Loop
        reader.Close()
        stopkey(sender, e)
    End Sub

    Private Sub txtbarcodeno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbarcodeno.TextChanged


    End Sub

    Private Sub txtbatch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatch.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CheckBox4.Checked = True Then
                ' With CheckBox4 checked, the batch is forced to 0, so the empty check below
                ' always passes.
                txtbatch.Text = 0
            End If
            If txtbatch.Text = "" Then
                MsgBox("<--- Please Enter Batch Code --->")
                txtbatch.Select()
            Else
                ' Sending Tab moves focus to the next control in tab order.
                SendKeys.Send("{tab}")
            End If
        End If
    End Sub

    Private Sub txtbatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbatch.TextChanged

    End Sub

    Private Sub txtoppqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtoppqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtloose.Select()
        End If
    End Sub

    Private Sub txtoppqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtoppqty.KeyPress
        ' Digits (ASCII 48 to 57), backspace (8) and the period (46) pass; every other key is
        ' swallowed. A second period is rejected below, so 12. accepts no further period.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtoppqty.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txtoppqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtoppqty.TextChanged
    End Sub

    Private Sub txtmrp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress
        ' Same digit-and-single-period filter as txtoppqty, applied to MRP.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txtmrp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged

    End Sub

    Private Sub txtsale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsale.KeyDown

        If e.KeyCode = Keys.Space Then
            ' A zero or non-numeric sale tax blocks the conversion and sends focus to the tax box.
            If Val(cmbsaletax.Text) = 0 Then
                MsgBox("<-- Please Tax % -->")
                cmbsaletax.Select()
            Else
                ' Space turns a tax-inclusive price into the pre-tax price: x minus x times t over
                ' (100 plus t), rounded to 2 places. For example, 118 at 18 percent gives 118
                ' minus 18, which is 100.
                txtsale.Text = Math.Round(Val(txtsale.Text) - Val(Val(txtsale.Text) * Val(cmbsaletax.Text) / Val(100 + Val(cmbsaletax.Text))), 2)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' And binds tighter than Or, so MRP is copied when the mode is MRP 2 S.RATE and the
            ' sale rate is 0, or whenever the sale rate reads 0.0.
            If cmbcopy.Text = "MRP 2 S.RATE" And txtsale.Text = "0" Or txtsale.Text = "0.0" Then
                txtsale.Text = txtmrp.Text
            End If
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtsale_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsale.KeyPress
        ' Same numeric filter as the other rate fields.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtsale.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txtsale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsale.TextChanged

    End Sub

    Private Sub txttrade_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttrade.KeyDown
        If e.KeyCode = Keys.Space Then
            If cmbsaletax.Text = 0 Then
                MsgBox("<-- Please Tax % -->")
                cmbsaletax.Select()
            Else
                ' Same tax-removal formula as txtsale, applied to the trade rate using the sale
                ' tax.
                txttrade.Text = Math.Round(Val(txttrade.Text) - Val(Val(txttrade.Text) * Val(cmbsaletax.Text) / Val(100 + Val(cmbsaletax.Text))), 2)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttrade_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttrade.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txttrade.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txttrade_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrade.TextChanged

    End Sub

    Private Sub txtpur_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpur.KeyDown
        If e.KeyCode = Keys.Space Then
            ' The purchase rate uses the purchase tax rather than the sale tax for the same
            ' back-calculation.
            If cmbpurtax.Text = 0 Then
                MsgBox("<-- Please Tax % -->")
                cmbpurtax.Select()
            Else
                txtpur.Text = Math.Round(Val(txtpur.Text) - Val(Val(txtpur.Text) * Val(cmbpurtax.Text) / Val(100 + Val(cmbpurtax.Text))), 2)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter on the purchase rate jumps straight to the expiry date picker.
            DateTimePicker1exp.Select()
        Else
        End If
    End Sub

    Private Sub txtpur_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpur.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtpur.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txtpur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpur.TextChanged
    End Sub

    Private Sub TextBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtboxqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A blank or 0 box quantity defaults to 1 before focus moves to the HSN code.
            If txtboxqty.Text = "0" Or txtboxqty.Text = "" Then
                txtboxqty.Text = 1
            End If
            txtboxqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        Else
        End If
    End Sub

    Private Sub txtboxqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtboxqty.KeyPress
        ' Same numeric filter, so the box quantity may also take one decimal point.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtboxqty.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub TextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtboxqty.TextChanged
    End Sub


    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        ' The minimum quantity field and the rack number field below both return focus to the HSN
        ' code on Enter.
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtrackno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrackno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

End Class
