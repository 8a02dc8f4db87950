Imports System.Data.OleDb
''' <summary>
''' Purchase return (debit note). The return list, the ledger and the batch list fill it, as a new note or an opened one.
''' It saves into debitnoteentry and
''' debitnoteentrydetail in the column order the return list, the ledger and the stock sums read.
''' </summary>
Public Class debitnoteentry

    ' Enter on the item name opens the debit note's product list, which puts this supplier's
    ' purchase lines of the product (else its stock batches) into DataGridView1ALLNOBATCH.
    Private Sub txtproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            AddOwnedForm(inventoryproductlistdn)
            inventoryproductlistdn.Show()
        End If
    End Sub

    Private Sub DataGridView1ALLNOBATCH_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        If e.KeyCode = Keys.Enter And DataGridView1ALLNOBATCH.CurrentRow IsNot Nothing Then
            txtbatchnomiddile.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(2).Value
            txtqty.Select()
        End If
    End Sub

    ' Enter on the quantity adds the line at the batch's purchase rate (a purchase return goes back at
    ' what it was bought for, not at the list's sale rate), with the list's discount and tax (list
    ' columns 2 batch, 3 mrp, 5 disper, 7 expiry, 8 tax) in the grid's column order, and totals the note.
    Private Sub txtqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode <> Keys.Enter Or Val(txtqty.Text) = 0 Or DataGridView1ALLNOBATCH.CurrentRow Is Nothing Then Exit Sub
        Dim b As DataGridViewRow = DataGridView1ALLNOBATCH.CurrentRow
        Dim rate As Object = b.Cells(4).Value
        cmd = New OleDbCommand("select purrate from stockentry where productname=? and batchno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        cmd.Parameters.AddWithValue("?", txtbatchnomiddile.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            rate = reader(0)
        End While
        reader.Close()
        Dim amount As Decimal = Val(rate) * Val(txtqty.Text)
        Dim disamt As Decimal = Math.Round(amount * Val(b.Cells(5).Value) / 100, 2)
        Dim gstamt As Decimal = Math.Round((amount - disamt) * Val(b.Cells(8).Value) / 100, 2)
        Dim netamt As Decimal = amount - disamt + gstamt
        DataGridView1debitnoteitemdetail.Rows.Add(txtproductname.Text, txtbatchnomiddile.Text, b.Cells(3).Value, rate, txtqty.Text, 0, Val(b.Cells(5).Value), disamt, Val(b.Cells(8).Value), amount,
                                                  b.Cells(7).Value, txtqty.Text, disamt, amount - disamt, gstamt, netamt, Math.Round(netamt / Val(txtqty.Text), 2), 0, 0, 0,
                                                  0, 0, 0, DataGridView1debitnoteitemdetail.Rows.Count + 1, 1, rate, rate, "RETURN")
        Dim amt, dis, tax, net As Decimal
        For Each row As DataGridViewRow In DataGridView1debitnoteitemdetail.Rows
            amt = amt + Val(row.Cells(9).Value)
            dis = dis + Val(row.Cells(12).Value)
            tax = tax + Val(row.Cells(14).Value)
            net = net + Val(row.Cells(15).Value)
        Next
        txtamt.Text = amt
        txtdis.Text = dis
        txttax.Text = tax
        txtrounded.Text = Math.Round(net) - net
        txtnetamt.Text = Math.Round(net)
        DataGridView1ALLNOBATCH.Hide()
        txtproductname.Text = ""
        txtqty.Text = ""
        txtproductname.Select()
    End Sub

    ' Save: the header, then each line with returnmode RETURN, each line's quantity out of stock.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If txtname.Text = "" Then
            MsgBox("<--- Please Fill Account Name --- >")
            txtname.Select()
            Exit Sub
        End If
        If DataGridView1debitnoteitemdetail.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
            Exit Sub
        End If
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from debitnoteentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            txtinvnoauoto.Text = txtentryno.Text
            cmd = New OleDbCommand("insert into debitnoteentry values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'','','',?,'','','DEBIT NOTE','','0')", cnt)
            For Each v As Object In {txtentryno.Text, txtentryno.Text, txtseriesinvnomanual.Text, DATETIMEPIKERreg.Text, txttime.Text, txtname.Text, txtaddress1.Text, txtaddress2.Text, txtmobno.Text, cmbrefby.Text, txtnotes.Text,
                                     Val(txtamt.Text), Val(txtdis.Text), Val(txttax.Text), Val(txtadj.Text), Val(txtfrieghtamt.Text), Val(txtcashdisper.Text), Val(txtcashdisamt.Text), Val(txtrounded.Text), Val(txtnetamt.Text), Val(txtreceiveamt.Text), ComboBox1.Text, homepage.Label2user.Text}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            For Each row As DataGridViewRow In DataGridView1debitnoteitemdetail.Rows
                cmd = New OleDbCommand("insert into debitnoteentrydetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',0,?,'DEBITNOTE')", cnt)
                For Each c As Integer In {23, 0, 1, 2, 3, 4, 5, 6, 7, 9, 12, 13, 8, 14, 10, 16, 15, 17, 18, 19, 20}
                    cmd.Parameters.AddWithValue("?", "" & row.Cells(c).Value)
                Next
                For Each v As Object In {txtentryno.Text, DATETIMEPIKERreg.Text, txtname.Text, txtseriesinvnomanual.Text}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                For Each c As Integer In {24, 11, 25, 26, 27}
                    cmd.Parameters.AddWithValue("?", "" & row.Cells(c).Value)
                Next
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock-? where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(row.Cells(11).Value))
                cmd.Parameters.AddWithValue("?", "" & row.Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & row.Cells(1).Value)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("<---- Success ---->")
        DataGridView1debitnoteitemdetail.Rows.Clear()
        txtamt.Text = 0
        txtdis.Text = 0
        txttax.Text = 0
        txtrounded.Text = 0
        txtnetamt.Text = 0
    End Sub
End Class
