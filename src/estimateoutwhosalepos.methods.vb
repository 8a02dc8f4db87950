Imports System.Data.OleDb
Partial Class estimateoutwhosalepos

    Sub iteminfodetals()
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        If (DataGridView3.Rows.Count > 0) Then
            GroupBox7item.Show()
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "0"
                lblmrp.Text = "-"
                Dim ds As New DataSet
                Dim qr As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,medicinework from productname where productname=?"
                da = New OleDbDataAdapter(qr, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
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
                lblpurrateitem.Text = "P.Rate : " & 0
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If reader.Item(0) > 0 Then
                        Dim ds As New DataSet
                        Dim qr As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        da = New OleDbDataAdapter(qr, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        cb = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                        lblprofitper.Text = Math.Round(((Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            DataGridView3.Select()
        End If
        If CheckBox3.Checked = False Then
            If (DataGridView4posgride.Rows.Count > 0) Then
                GroupBox7item.Show()
                Try
                    lblhsncode.Text = "-"
                    lblgstper.Text = "-"
                    lblsalt.Text = "-"
                    lblbarcode.Text = "-"
                    lblperbox.Text = "-"
                    lblconvpack.Text = "-"
                    lblrackno.Text = "-"
                    lblminqty.Text = "0"
                    lblmrp.Text = "-"
                    Dim ds As New DataSet
                    Dim qr As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                    da = New OleDbDataAdapter(qr, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    cb = New OleDbCommandBuilder(da)
                    da.Fill(ds, "productname")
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
                    lblpurrateitem.Text = "P.Rate : " & 0
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If reader.Item(0) > 0 Then
                            Dim ds As New DataSet
                            Dim qr As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                            da = New OleDbDataAdapter(qr, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                            cb = New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                            lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                            lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                            lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                            lblprofitper.Text = Math.Round(((Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                            lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
                DataGridView4posgride.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the stock of every batch in the sale grid from all stock movements (as the
    ''' purchase screen does), so a save and an update give the same result.
    ''' </summary>
    Public Sub salestockupdatewho()
        Dim op_qty_select As Integer = 0
        Dim sale_qty_totl As Integer = 0
        Dim pur_qty_select As Integer = 0
        Dim pur_qty_est As Integer = 0
        Dim s As Integer
        Dim m As Integer
        Dim j As Integer
        Dim apur_qty_select As Integer = 0
        Dim apur_qty_bank As Integer = 0
        Dim apur_qty_pos As Integer = 0
        Dim apur_qty_est As Integer = 0
        Dim asale_ret_select As Integer = 0
        Dim asale_ret_bank As Integer = 0
        Dim asale_ret_pos As Integer = 0
        Dim asale_ret_est As Integer = 0
        Dim asale_repl As Integer = 0
        For m = 0 To DataGridView1sale.Rows.Count - 1
            apur_qty_bank = 0
            ' The variable names do not follow the queries. apur_qty_bank holds non-return sales
            ' from saleentrydetail. asale_ret_bank holds the RETURN rows of that table.
            connection.cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            ' Every reader runs on the one shared connection, so each must be closed before the
            ' next ExecuteReader is called.
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            ' SUM over no matching rows gives NULL. The counter then stays at the 0 it was reset
            ' to just above.
            If IsDBNull(connection.reader(0)) Then
            Else
                apur_qty_bank = Val(connection.reader(0))
            End If
            connection.reader.Close()

            asale_ret_bank = 0
            connection.cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                asale_ret_bank = Val(connection.reader(0))
            End If
            connection.reader.Close()

            apur_qty_select = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                apur_qty_select = Val(connection.reader(0))
            End If
            connection.reader.Close()

            asale_ret_select = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                asale_ret_select = Val(connection.reader(0))
            End If
            connection.reader.Close()
            apur_qty_est = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                apur_qty_est = Val(connection.reader(0))
            End If
            connection.reader.Close()

            asale_ret_est = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                asale_ret_est = Val(connection.reader(0))
            End If
            connection.reader.Close()

            pur_qty_select = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from purchaseentrydetail where batchno=? and productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                pur_qty_select = Val(connection.reader(0))
            End If
            connection.reader.Close()

            pur_qty_est = 0
            connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from purchaseentrydetailest where batchno=? and productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                pur_qty_est = Val(connection.reader(0))
            End If
            connection.reader.Close()
            sale_qty_totl = 0

            apur_qty_pos = 0
            ' apur_qty_pos holds debit note returns, which are subtracted from stock.
            connection.cmd = New OleDbCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                apur_qty_pos = Val(connection.reader(0))
            End If
            connection.reader.Close()


            asale_ret_pos = 0
            ' asale_ret_pos holds breakage and expiry quantities. This query takes the batch from
            ' column 1 of the row, like the other queries.
            connection.cmd = New OleDbCommand("select sum(qtybr+freebr) from breakageexpiryentry where batchbr=? and productnamebr=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                asale_ret_pos = Val(connection.reader(0))
            End If
            connection.reader.Close()

            asale_repl = 0
            ' softwaretype is a String compared with a number. When it is 1, credit notes are
            ' counted by totalloose; otherwise by saleqty+salefree.
            If softwaretype = 1 Then
                connection.cmd = New OleDbCommand("select sum(totalloose) from creditnotedetail cn where cn.batchno=? and cn.productname=? and cn.returnmode='RETURN'", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader
                connection.reader.Read()
                If IsDBNull(connection.reader(0)) Then
                Else
                    asale_repl = connection.reader(0)
                End If
                connection.reader.Close()
            Else
                connection.cmd = New OleDbCommand("select sum(saleqty+salefree) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader
                connection.reader.Read()
                If IsDBNull(connection.reader(0)) Then
                Else
                    asale_repl = Val(connection.reader(0))
                End If
                connection.reader.Close()
            End If
            op_qty_select = 0
            connection.cmd = New OleDbCommand("select pack2 from productname where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            Dim pack_size As Double = Val("" & connection.cmd.ExecuteScalar())
            ' Opening stock is held as whole packs plus loose units.
            connection.cmd = New OleDbCommand("select sum(oppqty),sum(opploose) from stockentry where batchno=? and productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                ' Only the packs column is checked for NULL; a NULL loose column reads as 0
                ' through Val. Example: oppqty 2, pack2 12, opploose 3 gives 27.
                op_qty_select = Val(connection.reader(0)) * pack_size + Val(connection.reader(1))
            End If
            connection.reader.Close()

            ' Inflow is opening stock, purchases (regular and estimate), credit note returns, and
            ' sale returns from all three sale tables.
            pur_qty_select = Val(Val(op_qty_select) + Val(pur_qty_est) + Val(pur_qty_select) + Val(asale_repl) + Val(asale_ret_bank) + asale_ret_select + asale_ret_est)
            ' Outflow is sales from all three sale tables, debit note returns, and breakage.
            ' sale_qty_totl is reset to 0 above, so nothing carries over from the previous row.
            sale_qty_totl = Val(Val(sale_qty_totl) + Val(apur_qty_bank) + Val(apur_qty_pos) + Val(asale_ret_pos) + apur_qty_select + apur_qty_est)
            ' OLE DB parameters are bound by position. Here the product name comes first, unlike
            ' the selects above, so the two AddWithValue calls must stay in this order.
            connection.cmd = New OleDbCommand("update stockentry set totalstock=" & Val(pur_qty_select) - Val(sale_qty_totl) & " where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.ExecuteNonQuery()
        Next
        ' This loop must run after the first one, because it sums the totalstock values just
        ' written. A product that appears in several rows is summed again each time, with the same
        ' result.
        For j = 0 To DataGridView1sale.Rows.Count - 1
            connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(j).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader()
            ' An aggregate with no GROUP BY returns exactly one row, so s is set on every pass.
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    s = 0
                Else
                    s = connection.reader(0)
                End If
            End While
            connection.reader.Close()
            ' All three product quantity columns get the same loose-unit total. Qty_Loose is
            ' written as a quoted text value; the other two are written as numbers.
            connection.cmd = New OleDbCommand("update productname set Qty_Loose='" & s & "',totallooseqty=" & s & ",qty=" & s & " where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(j).Cells(0).Value)
            connection.cmd.ExecuteNonQuery()
        Next
    End Sub

End Class
