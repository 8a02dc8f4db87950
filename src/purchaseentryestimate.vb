Imports System.Data.OleDb
''' <summary>
''' Purchase estimate bill. Purchase lists and the ledger fill it, as a new bill or an opened one.
''' It saves into purchaseentryestimate and
''' purchaseentrydetailest in the column order the purchase report, the ledger and the stock sums
''' read, and puts the quantity into stock.
''' </summary>
Public Class purchaseentryestimate
    Protected headtable As String = "purchaseentryestimate"
    Protected detailtable As String = "purchaseentrydetailest"
    Protected stockin As Boolean = True

    ' Enter moves along the item boxes; Enter on the tax adds the line.
    Private Sub itembox_KeyDown(sender As Object, e As KeyEventArgs) Handles txtproductname.KeyDown, txtbatchno.KeyDown, txtmrp.KeyDown, txtpurrate.KeyDown, txtqty.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim boxes() As TextBox = {txtproductname, txtbatchno, txtmrp, txtpurrate, txtqty, txttaxper}
        boxes(Array.IndexOf(boxes, sender) + 1).Select()
    End Sub

    ' The line goes into the grid in the column order the purchase report fills it (0 item, 1 batch,
    ' 2 mrp, 3 rate, 4 qty, 8 tax, 9 amount, 11 loose qty, 13 taxable, 14 tax amount, 15 net ...).
    Private Sub txttaxper_KeyDown(sender As Object, e As KeyEventArgs) Handles txttaxper.KeyDown
        If e.KeyCode <> Keys.Enter Or txtproductname.Text = "" Or Val(txtqty.Text) = 0 Then Exit Sub
        Dim amount As Decimal = Val(txtpurrate.Text) * Val(txtqty.Text)
        Dim gstamt As Decimal = Math.Round(amount * Val(txttaxper.Text) / 100, 2)
        DataGridView1.Rows.Add(txtproductname.Text, txtbatchno.Text, Val(txtmrp.Text), Val(txtpurrate.Text), Val(txtqty.Text), 0, 0, 0, Val(txttaxper.Text), amount,
                               DATETIMEPIKERreg.Value.Date, Val(txtqty.Text), 0, amount, gstamt, amount + gstamt, Math.Round((amount + gstamt) / Val(txtqty.Text), 2), 0, 0, 0,
                               0, "0", 0, DataGridView1.Rows.Count + 1, 1, Val(txtpurrate.Text), Val(txtpurrate.Text), Val(txtpurrate.Text))
        Dim amt, tax As Decimal
        For Each row As DataGridViewRow In DataGridView1.Rows
            amt = amt + Val(row.Cells(9).Value)
            tax = tax + Val(row.Cells(14).Value)
        Next
        txtamt.Text = amt
        txtdis.Text = 0
        txttax.Text = tax
        txtrounded.Text = Math.Round(amt + tax) - (amt + tax)
        txtnetamt.Text = Math.Round(amt + tax)
        For Each box As TextBox In {txtproductname, txtbatchno, txtmrp, txtpurrate, txtqty, txttaxper}
            box.Text = ""
        Next
        txtproductname.Select()
    End Sub

    ' Save: the header, each line, and (for the estimate) each line's quantity into stock.
    Private Sub Button1save_Click(sender As Object, e As EventArgs) Handles Button1save.Click
        If txtname.Text = "" Then
            MsgBox("<--- Please Fill Account Name --- >")
            txtname.Select()
            Exit Sub
        End If
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
            Exit Sub
        End If
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from " & headtable, cnt)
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
            cmd = New OleDbCommand("insert into " & headtable & " values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'','','',?,'','','PURCHASE','','0')", cnt)
            For Each v As Object In {txtentryno.Text, txtinvnoparty.Text, txtinvnoparty.Text, DATETIMEPIKERreg.Text, txttime.Text, txtname.Text, txtaddress1.Text, txtaddress2.Text, txtmobno.Text, cmbrefby.Text, txtnotes.Text,
                                     Val(txtamt.Text), Val(txtdis.Text), Val(txttax.Text), Val(txtadj.Text), Val(txtfrieghtamt.Text), Val(txtcashdisper.Text), Val(txtcashdisamt.Text), Val(txtrounded.Text), Val(txtnetamt.Text), Val(txtreceiveamt.Text), cmbinvmode.Text, homepage.Label2user.Text}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            For Each row As DataGridViewRow In DataGridView1.Rows
                cmd = New OleDbCommand("insert into " & detailtable & " values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',0,?,'PURCHASE')", cnt)
                For Each c As Integer In {23, 0, 1, 2, 3, 4, 5, 6, 7, 9, 12, 13, 8, 14, 10, 16, 15, 17, 18, 19, 20}
                    cmd.Parameters.AddWithValue("?", If(row.Cells(c).Value, DBNull.Value))
                Next
                For Each v As Object In {txtentryno.Text, DATETIMEPIKERreg.Text, txtname.Text, txtinvnoparty.Text}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                For Each c As Integer In {24, 11, 25, 27, 26}
                    cmd.Parameters.AddWithValue("?", If(row.Cells(c).Value, DBNull.Value))
                Next
                cmd.ExecuteNonQuery()
                If stockin Then
                    Dim qty = Val(row.Cells(4).Value) + Val(row.Cells(5).Value)
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock+? where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", qty)
                    cmd.Parameters.AddWithValue("?", "" & row.Cells(0).Value)
                    cmd.Parameters.AddWithValue("?", "" & row.Cells(1).Value)
                    If cmd.ExecuteNonQuery() = 0 Then
                        cmd = New OleDbCommand("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values (?, 0, ?, ?, 0, 0, ?, ?, ?, ?, '0', 0, '0', ?, ?, ?, ?, ?, ?)", cnt)
                        For Each v As Object In {"" & row.Cells(0).Value, "" & row.Cells(1).Value, If(row.Cells(10).Value, DBNull.Value), Val(row.Cells(2).Value), Val(row.Cells(27).Value), Val(row.Cells(26).Value), Val(row.Cells(3).Value),
                                                 qty, Val(row.Cells(9).Value), txtentryno.Text & txtinvnoparty.Text, Val(row.Cells(3).Value), Val(row.Cells(3).Value), Val(row.Cells(3).Value)}
                            cmd.Parameters.AddWithValue("?", v)
                        Next
                        cmd.ExecuteNonQuery()
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("<---- Success ---->")
        DataGridView1.Rows.Clear()
        txtamt.Text = 0
        txttax.Text = 0
        txtrounded.Text = 0
        txtnetamt.Text = 0
    End Sub
End Class
