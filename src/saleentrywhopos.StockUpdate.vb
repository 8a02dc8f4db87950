' Recalculates the stored stock for each product and batch listed in the sale grid, using totals
' taken from the ledger tables. For every row it adds up inflows: opening stock, purchases,
' estimated purchases, credit-note returns and return rows in the three sale tables. It also adds
' up outflows: non-return sales from those three tables, debit-note returns and breakage or
' expiry. It then writes inflows minus outflows into stockentry.totalstock. All queries share the
' form-level cmd, reader and connection cnt, so each reader is closed before the next command
' runs.
Imports System.Data.OleDb
Partial Public Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses which credit-note quantity counts as returned stock: 1 sums totalloose, and any
    ''' other value, including the default 0, sums saleqty plus salefree.
    ''' </summary>
    Dim softwaretype As Decimal
    Dim totalloose As Decimal
    ''' <summary>
    ''' Runs eleven aggregate queries and one update for each grid row. Column 0 supplies the
    ''' product name, column 1 the batch number, and column 24 the multiplier applied to the opening
    ''' quantity.
    ''' </summary>
    Sub salestockupdatewho()
        Dim fg As Integer = 0
        ' The totals are held as Integer, so a fractional sum returned by Val is rounded when it
        ' is assigned. spu stays 0 throughout, so it adds nothing to the outflow.
        Dim netsale, cnpurchase, cnsale, presentstock, spu, presentstock2 As Integer
        For increase As Integer = fg To DataGridView1itemsale.Rows.Count - 1
            ' Stores column 4 plus column 5 in column 11 before any query runs; Val turns a blank
            ' cell into 0, so 10 and blank give 10.
            DataGridView1itemsale.Rows(increase).Cells(11).Value = Val(Val(DataGridView1itemsale.Rows(increase).Cells(4).Value) + Val(DataGridView1itemsale.Rows(increase).Cells(5).Value))

            netsale = 0
            ' Non-return rows of saleentrydetail are stock that went out; return rows are counted
            ' separately below as stock coming back.
            cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            ' OleDb binds ? placeholders by position, so the order of AddWithValue calls must
            ' match the order of the placeholders; the parameter names are ignored.
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            ' SUM over no matching rows still returns one row holding NULL, which is why each
            ' total is read only when it is not DBNull and otherwise stays 0.
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                netsale = Val(reader(0))
            End If
            reader.Close()


            cnsale = 0
            ' Return rows in saleentrydetail put stock back and are added to the inflow.
            cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                cnsale = Val(reader(0))
            End If
            reader.Close()

            Dim whonetsale As Integer = 0
            ' Wholesale sales follow the same split: non-return rows are outflow and return rows
            ' are inflow.
            cmd = New OleDbCommand("select sum(totalloose) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                whonetsale = Val(reader(0))
            End If
            reader.Close()


            Dim whocnsale As Integer = 0
            cmd = New OleDbCommand("select sum(totalloose) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                whocnsale = Val(reader(0))
            End If
            reader.Close()

            Dim wsale As Integer = 0
            Dim wcsale As Integer = 0

            wsale = 0
            ' The estimate wholesale table is split the same way into wsale (outflow) and wcsale
            ' (inflow).
            cmd = New OleDbCommand("select sum(totalloose) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                wsale = Val(reader(0))
            End If
            reader.Close()


            wcsale = 0
            cmd = New OleDbCommand("select sum(totalloose) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                wcsale = Val(reader(0))
            End If
            reader.Close()

            Dim spurchase As Integer = 0

            spurchase = 0
            ' Every purchase row for the batch counts as inflow; no series filter applies.
            cmd = New OleDbCommand("select sum(totalloose) from purchaseentrydetail where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                spurchase = Val(reader(0))
            End If
            reader.Close()


            Dim spurchasest As Integer = 0

            spurchasest = 0
            ' Purchases recorded in the estimate purchase table are also inflow.
            cmd = New OleDbCommand("select sum(totalloose) from purchaseentrydetailest where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                spurchasest = Val(reader(0))
            End If
            reader.Close()

            spu = 0
            cnpurchase = 0
            ' Debit-note rows marked RETURN are stock sent back to suppliers and count as outflow.
            cmd = New OleDbCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                cnpurchase = Val(reader(0))
            End If
            reader.Close()


            Dim breakageqty As Integer = 0
            ' The breakage table names its columns batchbr and productnamebr; a row where either
            ' qtybr or freebr is NULL adds nothing, because the SQL sum of the pair is then NULL.
            cmd = New OleDbCommand("select sum(qtybr+freebr) from breakageexpiryentry where batchbr=? and productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("batchbr", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productnamebr", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                breakageqty = Val(reader(0))
            End If
            reader.Close()

            Dim splsale As Integer = 0
            ' Both branches read credit-note returns into splsale, which is added to the inflow;
            ' only the summed column differs.
            If softwaretype = 1 Then
                cmd = New OleDbCommand("select sum(totalloose) from creditnotedetail cn where cn.batchno=? and cn.productname=? and cn.returnmode='RETURN'", cnt)
                cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
                cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    ' Converts the reader value directly instead of going through Val as the other
                    ' branches do.
                    splsale = reader(0)

                End If
                reader.Close()
            Else
                cmd = New OleDbCommand("select sum(saleqty+salefree) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", cnt)
                cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
                cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    splsale = Val(reader(0))
                End If
                reader.Close()
            End If

            Dim stqty As Integer = 0
            ' Opening stock is kept as whole units in oppqty plus loose units in opploose.
            cmd = New OleDbCommand("select sum(oppqty),sum(opploose) from stockentry where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                ' With oppqty 3, column 24 equal to 10 and opploose 4, the opening stock is 3 × 10
                ' + 4 = 34.
                stqty = ((Val(reader(0)) * Val(DataGridView1itemsale.Rows(increase).Cells(24).Value)) + Val(reader(1)))
            End If
            reader.Close()

            ' Inflows: opening stock, both purchase tables, credit-note returns and return rows
            ' from the three sale tables.
            presentstock = Val(Val(stqty) + Val(spurchasest) + Val(spurchase) + Val(splsale) + Val(cnsale) + whocnsale + wcsale)
            ' Outflows: non-return sales from the three sale tables, debit-note returns and
            ' breakage.
            presentstock2 = Val(Val(spu) + Val(netsale) + Val(cnpurchase) + Val(breakageqty) + whonetsale + wsale)

            ' & binds more loosely than subtraction, so the difference is computed first and its
            ' number is placed in the SQL text: inflow 120 and outflow 45 give totalstock=75.
            ' Every stockentry row for this product and batch receives the same total.
            cmd = New OleDbCommand("update stockentry set totalstock=" & Val(presentstock) - Val(presentstock2) & " where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("productname", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(0).Value))
            ' Parameters are added product first, then batch, matching the order of the
            ' placeholders in this statement's WHERE clause.
            cmd.Parameters.AddWithValue("batchno", Convert.ToString(DataGridView1itemsale.Rows(increase).Cells(1).Value))
            cmd.ExecuteNonQuery()



        Next increase
    End Sub

    ''' <summary>
    ''' Wired to key presses in txttime, but the body is empty, so a key press there triggers
    ''' nothing.
    ''' </summary>
    Private Sub txttime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttime.KeyDown
    End Sub

    Private Sub txttime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttime.TextChanged

    End Sub
End Class
