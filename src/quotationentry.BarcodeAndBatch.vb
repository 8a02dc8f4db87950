' Drives keyboard entry, barcode lookup and net-amount rounding on the quotation form. Pressing
' Enter moves focus from the customer combo to the GST number and then to the product name, and
' the yellow highlight moves with it. A scanned barcode fills the product name and tax from the
' productname table. It then fills batch, MRP and sale rate from stock entries, using the
' form-level cmd and reader on the connection cnt. The rounding checkbox recomputes bill and net
' totals from the footer fields and keeps the unrounded net so that unchecking can restore it.
Imports System.Data.OleDb
Imports System.Data
Imports tortanix.connection
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First step of the Enter chain, which goes on in txtgstno_KeyDown.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox1.BackColor = Color.White
            txtgstno.BackColor = Color.Yellow
            txtgstno.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button6.KeyDown
    End Sub

    ''' <summary>
    ''' Has no Handles clause. When CheckBox4 is checked it swaps GroupBox4 for the item group box,
    ''' and an unchecked box changes nothing.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
            GroupBox4.Hide()
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' As an owned form, saleorderquick stays in front of this form and minimizes along with
        ' it.
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()
        ' With no current row in the grid, CurrentRow is Nothing and the name is left as is.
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
    ''' The barcode box is shown only while barcode billing is on, and focus goes to the product
    ''' name in either case.
    ''' </summary>
    Private Sub chkbarcodebill_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbarcodebill.CheckedChanged
        If chkbarcodebill.Checked = True Then
            txtproductname.Select()
            txtbarcodeno.Show()
        Else
            txtbarcodeno.Hide()
            txtproductname.Select()
        End If
    End Sub

    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Closes the previous reader because the reader opened below on cnt cannot run while
            ' another one is still open on it.
            reader.Close()
            Dim ds3 As DataSet = New DataSet
            Dim str10 As String = "select productname,saletax from productname  where barcodeno=?"
            Dim da10 As OleDbDataAdapter = New OleDbDataAdapter(str10, cnt)
            da10.SelectCommand.Parameters.AddWithValue("?", txtbarcodeno.Text)
            Dim cb10 As OleDbCommandBuilder = New OleDbCommandBuilder(da10)
            da10.Fill(ds3, "productname")
            ' An unknown barcode leaves the table empty, and the handler then leaves the fields
            ' as they are.
            If ds3.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If
            txtproductname.Text = ds3.Tables(0).Rows(0).Item(0)
            txttaxper.Text = ds3.Tables(0).Rows(0).Item(1)
            txtsalerate.Select()

            ' Each scan starts the quantity at 1.
            txtqty.Text = 1

            cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader()
            ' Every stock row overwrites the same fields, so the last row read wins: with batches
            ' A then B, B's batch, MRP and rate remain. If no stock row matches, the fields keep
            ' their earlier values.
            While reader.Read()
                ' A null batch number shows "-" but still takes the MRP and sale rate from the
                ' row.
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

            DataGridView3.Hide()

        Else
        End If
    End Sub

    Private Sub txtbarcodeno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbarcodeno.TextChanged

    End Sub

    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckhroundedoff.CheckedChanged
        ' Fixed at 2, so this handler always takes the whole-number rounding branch.
        roundoff = 2
        ' Bill = amount + tax − (discount + add/less), and net = bill − returns.
        lblbillamt.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(Val(txtdisfooter.Text) + Val(txtaddless.Text))
        txtnetamt.Text = Val(lblbillamt.Text) - Val(lblreturn.Text)
        ' Saves the unrounded net so that unchecking the box restores it exactly.
        netrnd = txtnetamt.Text
        If ckhroundedoff.Checked = True Then
            Dim k As Integer = Val(txtnetamt.Text)
            If roundoff = 1 Then
                Dim rounded As Integer = Math.Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - rounded
                If netamount < Val(txtnetamt.Text) Then
                    txtrounded.Text = Val(k) - Val(txtnetamt.Text)
                End If

                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 2)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            ElseIf roundoff = 2 Then
                Dim rounded As Integer = Math.Truncate(Val(txtnetamt.Text))
                txtrounded.Text = Val(txtnetamt.Text) - rounded
                If Val(txtrounded.Text) >= 0.5 Then
                    txtrounded.Text = Val(k) - Val(txtnetamt.Text)
                End If

                txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                txtrounded.Text = Math.Round(Val(txtrounded.Text), 2)
            End If
        Else
            ' Unchecking puts back the saved net and clears the rounding amount.
            txtnetamt.Text = netrnd
            txtrounded.Text = 0
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter moves focus from batch to sale rate.
    ''' </summary>
    Private Sub txtbatchno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbatchno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()


        Else
        End If
    End Sub

    Private Sub txtbatchno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbatchno.TextChanged

    End Sub

    ''' <summary>
    ''' Second step of the Enter chain. It takes the highlight and focus on to the product name.
    ''' </summary>
    Private Sub txtgstno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgstno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtgstno.BackColor = Color.White
            txtproductname.BackColor = Color.Yellow
            txtproductname.Select()
        End If
    End Sub

    Private Sub txtgstno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtgstno.TextChanged

    End Sub
End Class
