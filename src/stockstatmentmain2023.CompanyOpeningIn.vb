' Fills three computed columns of DataGridView1 for each product row, where cell 1 holds the
' product name: cell 5 gets an opening value, cell 6 a quantity taken in, and cell 7 an amount
' taken in. Each method walks the grid rows and runs a series of OleDb queries on the form's
' shared connection cnt. Each query stores its result in a form-level field, and the fields are
' then added into the target cell. The command, the reader and the result fields are shared form
' state, so each reader is closed before the next command is built on the same connection. The
' opening value uses the DateTimePicker4 to DateTimePicker3 range, and the other two use
' datefromgstr1 to datetogstr1; SQL BETWEEN includes both ends.
Imports System.Data.OleDb
Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes cell 5 of every row as the stock-entry value plus the purchase, return,
    ''' estimate-purchase and breakage amounts dated within DateTimePicker4 to DateTimePicker3.
    ''' </summary>
    Public Sub openingstockvaluecompany()
        ' These fields are cleared once, before the loop, and not per row. The sum queries below
        ' still overwrite them on every row, because an aggregate without GROUP BY returns exactly
        ' one row, which is null when nothing matches.
        oppvalue = Nothing
        oppvaluebrk = Nothing
        oppcnvalue = Nothing
        oppestinvalue = Nothing
        oppestsalevalue = Nothing
        oppinvalue = Nothing
        oppsalevalue = Nothing

        For n = 0 To DataGridView1.Rows.Count - 1

            ' pack2item is assigned only when a product row is read. Both the quantity and the
            ' value steps below depend on it, so this query has to run first.
            cmd = New OleDbCommand("select p.pack2 from productname p where p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    pack2item = Nothing
                Else
                    pack2item = reader(0)
                End If
            End While
            reader.Close()

            ' Both sums cover all stock entries for the product, with no date filter.
            cmd = New OleDbCommand("select sum(s.oppqty),sum(s.opploose) from stockentry s,productname p where s.productname=p.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppqty = Nothing
                Else
                    ' Converts packs to loose units. With pack2 12, sum oppqty 2 and sum opploose
                    ' 3, the result is 2 * 12 + 3 = 27.
                    oppqty = Val(reader(0)) * pack2item + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            End While
            reader.Close()

            ' This query is not aggregated. It returns one row per stock entry, and each row adds
            ' its own quantity times its own rate to oppvalue. It runs after the pack2 query
            ' because it multiplies by pack2item.
            oppvalue = Nothing
            ' purrate/p.pack2 is the rate for one loose unit. For an entry with purrate 120, pack2
            ' 12, oppqty 2 and opploose 3, the rate is 10, the quantity is 27, and 270 is added.
            cmd = New OleDbCommand("select s.purrate/p.pack2, s.oppqty, s.opploose from stockentry s,productname p where s.productname=p.productname and p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                ' An entry whose rate column comes back null adds nothing. A null quantity or
                ' loose count on an entry counts as 0.
                If IsDBNull(reader(0)) = False Then
                    oppvalue = oppvalue + (If(IsDBNull(reader(1)), 0, Val(reader(1))) * pack2item + If(IsDBNull(reader(2)), 0, Val(reader(2)))) * reader(0)
                End If
            End While
            reader.Close()

            ' The dates are built into the SQL as #MM-dd-yyyy# literals, which Access SQL reads as
            ' month-day-year dates. Only the product name is a positional ? parameter, matched by
            ' its order of addition.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetail pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppinvalue = Nothing
                Else
                    oppinvalue = reader(0)
                End If
            End While
            reader.Close()

            ' Only credit-note lines whose returnmode is 'RETURN' are summed.
            cmd = New OleDbCommand("select  sum(pr.onamt) from creditnotedetail pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppcnvalue = Nothing
                Else
                    oppcnvalue = reader(0)
                End If
            End While
            reader.Close()

            ' Wholesale sale lines in series 'RETURN' over the same range; their amount is added
            ' to the opening value, not subtracted.
            cmd = New OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppsalevalue = Nothing
                Else
                    oppsalevalue = reader(0)
                End If
            End While
            reader.Close()

            ' Retail sale returns go into oppsaleretail. This field is not cleared before the
            ' loop, but this aggregate overwrites it on each row.
            cmd = New OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppsaleretail = Nothing
                Else
                    oppsaleretail = reader(0)
                End If
            End While
            reader.Close()

            ' Sums the estimate-purchase detail table for the same range and product.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetailest pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppestinvalue = Nothing
                Else
                    oppestinvalue = reader(0)
                End If
            End While
            reader.Close()

            ' The breakage and expiry table uses its own columns: datebr for the date,
            ' productnamebr for the product, and valueon for the amount.
            cmd = New OleDbCommand("select  sum(pr.valueon) from breakageexpiryentry pr where pr.datebr between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppvaluebrk = Nothing
                Else
                    oppvaluebrk = reader(0)
                End If
            End While
            reader.Close()

            ' Every component is added and none is subtracted, so returns and breakage raise the
            ' figure written to cell 5.
            DataGridView1.Rows(n).Cells(5).Value = oppvalue + oppinvalue + oppcnvalue + oppsalevalue + oppestinvalue + oppsaleretail + oppvaluebrk

        Next
    End Sub
    ''' <summary>
    ''' Writes cell 6 of every row as the loose-unit quantity from purchases, estimate purchases and
    ''' the four kinds of returns dated within datefromgstr1 to datetogstr1.
    ''' </summary>
    Public Sub currentstockincompany()
        currentpurqty = Nothing
        currentpurestqty = Nothing
        currentcnqty = Nothing
        currentcnsaleqty = Nothing
        currentcnestsaleqty = Nothing

        For n = 0 To DataGridView1.Rows.Count - 1

            ' totalloose is summed rather than a pack count, so the total in cell 6 is in loose
            ' units.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentpurqty = Nothing
                Else
                    currentpurqty = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetailest pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentpurestqty = Nothing
                Else
                    currentpurestqty = reader(0)
                End If
            End While
            reader.Close()

            ' Credit-note lines count only when returnmode is 'RETURN'.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from creditnotedetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentcnqty = Nothing
                Else
                    currentcnqty = reader(0)
                End If
            End While
            reader.Close()

            ' The retail, estimate-sale and wholesale queries count only lines in series 'RETURN'.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentcnsaleqty = Nothing
                Else
                    currentcnsaleqty = reader(0)
                End If
            End While
            reader.Close()

            ' Sums the estimate sale table, unlike the value methods, which read no estimate sale
            ' table.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetailest pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentcnestsaleqty = Nothing
                Else
                    currentcnestsaleqty = reader(0)
                End If
            End While
            reader.Close()

            ' currentcnwhosaleqty is not cleared before the loop; the aggregate sets it on each
            ' row.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from salewhosaledetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    currentcnwhosaleqty = Nothing
                Else
                    currentcnwhosaleqty = reader(0)
                End If
            End While
            reader.Close()

            ' Six quantities are added into cell 6, all over the same date range and product.
            DataGridView1.Rows(n).Cells(6).Value = currentpurqty + currentpurestqty + currentcnqty + currentcnsaleqty + currentcnestsaleqty + currentcnwhosaleqty

        Next
    End Sub
    ''' <summary>
    ''' Writes cell 7 of every row as the onamt total of purchases, estimate purchases, credit-note
    ''' returns and retail and wholesale sale returns within datefromgstr1 to datetogstr1.
    ''' </summary>
    Public Sub currentinvaluecompany()
        inamtpur = Nothing
        ' oppcnvalue is also used by the opening value method. This method resets it but never
        ' reads it; the credit-note amount here goes into inamtcnr instead.
        oppcnvalue = Nothing
        inamtcnr = Nothing
        inamtcnwho = Nothing
        inamtestin = Nothing

        For n = 0 To DataGridView1.Rows.Count - 1

            ' The same amount queries as the opening method, run over the datefromgstr1 to
            ' datetogstr1 range instead.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    inamtpur = Nothing
                Else
                    inamtpur = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.onamt) from creditnotedetail pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    inamtcnr = Nothing
                Else
                    inamtcnr = reader(0)
                End If
            End While
            reader.Close()

            ' Wholesale returns go into inamtcnw, and the retail returns below go into inamtcnwho.
            cmd = New OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    inamtcnw = Nothing
                Else
                    inamtcnw = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    inamtcnwho = Nothing
                Else
                    inamtcnwho = reader(0)
                End If
            End While
            reader.Close()

            ' Estimate purchases are counted together with regular purchases.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetailest pr where pr.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    inamtestin = Nothing
                Else
                    inamtestin = reader(0)
                End If
            End While
            reader.Close()

            ' Five amounts are added into cell 7, one from each query in this method.
            DataGridView1.Rows(n).Cells(7).Value = inamtpur + inamtestin + inamtcnwho + inamtcnr + inamtcnw

        Next
    End Sub
End Class
