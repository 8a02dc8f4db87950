' Opens the wholesale sale entry form prefilled from this form, and recomputes the line grid into
' bill and return totals. Button1_Click reads the next entry and invoice numbers and the bill
' series through the shared cnt connection and the cmd and reader fields. It passes the customer
' details to saleentrywho and then clears them here. middlecalsettle rebuilds every row's amounts,
' sums them and sets the net amount. It holds middleeditrunning for the whole pass.
Imports System.Data.OleDb
Partial Class purwhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On an empty saleentrywho, max is NULL, so the number starts at 1; otherwise it is the
        ' highest stored entry number plus one.
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrywho.txtentryno.Text = 1
            Else
                saleentrywho.txtentryno.Text = reader.Item(0)
            End If
        Loop
        reader.Close()

        cmd = New OleDbCommand("select invname from invno", cnt)
        reader = cmd.ExecuteReader

        ' If invno has several rows, the loop overwrites each time, so only the last invname read
        ' is kept as the series.
        Do While reader.Read
            billformatname = reader.Item(0)
            saleentrywho.txtseries.Text = billformatname
        Loop
        reader.Close()

        cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader

        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrywho.txtinvno.Text = 1
            Else
                saleentrywho.txtinvno.Text = reader.Item(0)
            End If
        Loop
        reader.Close()

        Me.AddOwnedForm(saleentrywho)
        saleentrywho.Show()
        ' The fixed customer name "CASH SALE" goes into the name field, and this form's name and
        ' address move down into the two address lines. The local fields are then reset to a space
        ' and 0.
        saleentrywho.txtname.Text = "CASH SALE"
        saleentrywho.txtaddress1.Text = txtname.Text
        saleentrywho.txtaddress2.Text = txtaddress1.Text
        saleentrywho.txtmobno.Text = txtmobileno.Text
        saleentrywho.Button2.Hide()
        txtname.Text = " "
        txtaddress1.Text = " "
        txtmobileno.Text = 0


    End Sub

    Public Sub middlecalsettle()
        ' Its cell writes raise CellValueChanged; the flag keeps middleedit from summing the
        ' footers again in between.
        middleeditrunning = True
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0

        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0

        ' Per row, column 8 is column 3 times column 4. Column 9 is the column 5 percent of 8 plus
        ' the flat amount in 6, column 10 is 8 minus 9, column 11 is the column 7 percent of 10,
        ' and column 12 is 10 plus 11. Example: 2 at 50 gives 100; 10% plus 5 gives 15; 85; 12%
        ' gives 10.2; 95.2.
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1

            ' Rows marked RETURN in column 17 feed the return totals instead of the footers, so
            ' each row lands in exactly one set. An empty marker cell counts as a sale.
            If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)

                txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(8).Value)
                txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
            End If
            If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then

                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)


                totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(8).Value)
                totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value)

            End If

        Next

        netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
        ' The bill adds the add/less and freight amounts and subtracts the footer discount amount.
        ' Both figures are rounded to 3 decimals.
        netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text) + Val(txtfrieghtamt.Text) - Val(txtdisperamtfoot.Text), 3)
        lblreturn.Text = netamtreturn
        lblbillamt.Text = netamtfinal
        ' The net payable is the bill minus returns, e.g. a bill of 100 with returns of 20 gives
        ' 80.
        txtnetamt.Text = netamtfinal - netamtreturn
        middleeditrunning = False

    End Sub
End Class
