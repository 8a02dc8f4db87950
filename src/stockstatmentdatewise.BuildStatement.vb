' Builds a date-range stock statement in the item grid for every product, or for the products of
' one group. It first lists the products, then calls oppstockdatewise, then runs one set of sum
' queries per grid row over the chosen dates. A second pass over the rows derives inward, outward
' and closing columns, and the last step totals the values into the text boxes. The shared cmd,
' reader and cnt fields are reused for every query, so each reader is closed before the next
' command runs.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class stockstatmentdatewise
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim a As Integer
        Dim b As Integer
        ' The opening period ends the day before the from date and starts 3650 days before it, so
        ' a from date of 10 Jan gives an opening period from about ten years back up to 9 Jan.
        DateTimePicker2oppend.Text = DateTimePicker1from.Value.AddDays(Val(-1))
        DateTimePicker1oppstart.Text = DateTimePicker1from.Value.AddDays(Val(-3650))
        ' The grid and totals are reset because txtinvalue and txtoutvalue are only added to
        ' inside the loop, so a second click would otherwise count everything twice.
        DataGridView1itemsale.Rows.Clear()
        txtoppvalue.Text = 0
        txtinvalue.Text = 0
        txtoutvalue.Text = 0
        txtclosingvalue.Text = 0

        ' The two checks are independent: with both checked each product of the group is listed
        ' twice, and with neither checked the grid stays empty and every later loop does nothing.
        If chkdaterange.Checked = True Then
            cmd = New OleDbCommand("select productname,serialno,companyname,pack1,pack2,groupname,hsncode,purtax,0 from productname order by productname asc ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The eight values fill cells 0 to 7: name, serial, company, pack shown as pack1
                ' "X" pack2 (10 and 15 give "10X15"), group, HSN code, purchase tax and a literal
                ' 0.
                DataGridView1itemsale.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "X" & reader(4), reader(5), reader(6), reader(7), reader(8))
            Loop
            reader.Close()
        End If
        If chkgroupname.Checked = True Then
            cmd = New OleDbCommand("select productname,serialno,companyname,pack1,pack2,groupname,hsncode,purtax,0 from productname where groupname=? order by productname asc ", cnt)
            cmd.Parameters.AddWithValue("?", cmbgroupname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1itemsale.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "X" & reader(4), reader(5), reader(6), reader(7), reader(8))
            Loop
            reader.Close()
        End If
        ' This runs only after the grid is filled. The closing formulas read cells 8 and 9 and
        ' txtoppvalue, which this method itself never sets except for the reset to 0 above.
        Call oppstockdatewise()
        For a = 0 To DataGridView1itemsale.Rows.Count - 1
            ' The dates are inlined as #MM-dd-yyyy# literals in a BETWEEN, which includes both end
            ' dates. Only the product name is a positional parameter. A SUM over no matching rows
            ' still returns one row holding NULL, which the IsDBNull branch turns into 0.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    ' Quantity and free quantity from purchaseentrydetail go to cells 22 and 23.
                    DataGridView1itemsale.Rows(a).Cells(22).Value = 0
                    DataGridView1itemsale.Rows(a).Cells(23).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(22).Value = reader(0)
                    DataGridView1itemsale.Rows(a).Cells(23).Value = reader(1)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetailest where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    ' Cells 33 and 34 hold the same pair from purchaseentrydetailest and are added
                    ' into the inward totals below.
                    DataGridView1itemsale.Rows(a).Cells(33).Value = 0
                    DataGridView1itemsale.Rows(a).Cells(34).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(33).Value = reader(0)
                    DataGridView1itemsale.Rows(a).Cells(34).Value = reader(1)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from creditnotedetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    ' Quantity and free quantity from creditnotedetail go to cells 24 and 25, also
                    ' counted as inward.
                    DataGridView1itemsale.Rows(a).Cells(24).Value = 0
                    DataGridView1itemsale.Rows(a).Cells(25).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(24).Value = reader(0)
                    DataGridView1itemsale.Rows(a).Cells(25).Value = reader(1)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(amount) from purchaseentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView1itemsale.Rows(a).Cells(12).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(12).Value = reader(0)
                    ' The purchase amount adds to the inward value total only when it is not NULL.
                    txtinvalue.Text = Val(txtinvalue.Text) + DataGridView1itemsale.Rows(a).Cells(12).Value
                End If

            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewhosaledetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    ' Quantity and free quantity from salewhosaledetail go to cells 18 and 19,
                    ' counted as outward.
                    DataGridView1itemsale.Rows(a).Cells(18).Value = 0
                    DataGridView1itemsale.Rows(a).Cells(19).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(18).Value = reader(0)
                    DataGridView1itemsale.Rows(a).Cells(19).Value = reader(1)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from debitnoteentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    ' Quantity and free quantity from debitnoteentrydetail go to cells 20 and 21,
                    ' also outward.
                    DataGridView1itemsale.Rows(a).Cells(20).Value = 0
                    DataGridView1itemsale.Rows(a).Cells(21).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(20).Value = reader(0)
                    DataGridView1itemsale.Rows(a).Cells(21).Value = reader(1)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(amount) from salewhosaledetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView1itemsale.Rows(a).Cells(15).Value = 0
                Else
                    DataGridView1itemsale.Rows(a).Cells(15).Value = reader(0)
                    ' The sale amount in cell 15 adds to the outward value total.
                    txtoutvalue.Text = Val(txtoutvalue.Text) + Val(DataGridView1itemsale.Rows(a).Cells(15).Value)
                End If
            Loop
            reader.Close()
        Next

        ' Every derived column is computed here, after all queries, from cells already filled. Val
        ' treats empty cells as 0.
        For b = 0 To DataGridView1itemsale.Rows.Count - 1
            ' Inward quantity in cell 10 is 22 + 24 + 33, and inward free quantity in cell 11 is
            ' 23 + 25 + 34.
            DataGridView1itemsale.Rows(b).Cells(10).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(22).Value) + Val(DataGridView1itemsale.Rows(b).Cells(24).Value) + Val(DataGridView1itemsale.Rows(b).Cells(33).Value))
            DataGridView1itemsale.Rows(b).Cells(11).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(23).Value) + Val(DataGridView1itemsale.Rows(b).Cells(25).Value) + Val(DataGridView1itemsale.Rows(b).Cells(34).Value))
            ' Outward quantity in cell 13 is 18 + 20, and outward free quantity in cell 14 is 19 +
            ' 21.
            DataGridView1itemsale.Rows(b).Cells(13).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(18).Value) + Val(DataGridView1itemsale.Rows(b).Cells(20).Value))
            DataGridView1itemsale.Rows(b).Cells(14).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(19).Value) + Val(DataGridView1itemsale.Rows(b).Cells(21).Value))
            ' Closing quantity counts free goods as stock. For example, opening 5, inward 20 plus
            ' 2 free and outward 12 plus 1 free give 5 + 20 + 2 − 13 = 14.
            DataGridView1itemsale.Rows(b).Cells(16).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(8).Value) + Val(DataGridView1itemsale.Rows(b).Cells(10).Value) + Val(DataGridView1itemsale.Rows(b).Cells(11).Value)) - Val(Val(DataGridView1itemsale.Rows(b).Cells(13).Value) + Val(DataGridView1itemsale.Rows(b).Cells(14).Value))
            ' Closing value is opening value (cell 9) plus purchase amount (cell 12) minus sale
            ' amount (cell 15). For example, 100 + 400 − 250 = 250.
            DataGridView1itemsale.Rows(b).Cells(17).Value = Val(Val(DataGridView1itemsale.Rows(b).Cells(9).Value) + Val(DataGridView1itemsale.Rows(b).Cells(12).Value)) - Val(DataGridView1itemsale.Rows(b).Cells(15).Value)
        Next
        ' The grand closing value follows the same rule on the text-box totals. For example,
        ' opening 1000, in 500 and out 300 give 1200.
        txtclosingvalue.Text = Val(txtoppvalue.Text) + Val(txtinvalue.Text) - Val(txtoutvalue.Text)

    End Sub

End Class
