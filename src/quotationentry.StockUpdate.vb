' Recomputes stock for every product and batch listed in the sale grid and handles keystrokes in
' the quotation entry fields. salestockupdatewho adds up inflows and outflows for each batch
' across the sale, wholesale, estimate, purchase, note, breakage and opening-stock tables. It
' writes the net figure to stockentry.totalstock, then totals all batches per product into the
' productname table. Every query reuses the form-level cmd, reader and connection.cnt, so each
' reader has to be closed before the next command runs. The key handlers filter the amount field,
' move the yellow highlight on Enter, and turn a box count into a loose quantity.
Imports System.Data.OleDb
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads each grid row with cell 0 as the product name, cell 1 as the batch and cell 4 as the
    ''' multiplier for opening packs. Inflows are opening stock, both purchase tables, credit-note
    ''' returns and the RETURN series of the three sale tables. Outflows are non-return sales in
    ''' those three tables, debit-note returns and breakage/expiry. bal4 stays 0 throughout.
    ''' </summary>
    Public Sub salestockupdatewho()
        Dim i, j As Integer
        Dim bal1, totalsta As Integer
        i = 0
        Dim rowscount As Integer
        ' The loop runs from 0 to Count-1, so it covers every row index, including any blank row
        ' the grid shows. An empty grid skips both loops.
        rowscount = DataGridView1sale.Rows.Count - 1
        For j = i To rowscount
            Dim bal12 As Integer
            bal12 = 0
            ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
            ' must follow the placeholder order: batchno first, then productname.
            cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            ' SUM over no matching rows still returns one row holding NULL, so the IsDBNull check
            ' leaves the balance at 0 instead of failing in Val.
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                ' Val parses the leading numeric text, and assigning the result to an Integer
                ' rounds away any fraction.
                bal12 = Val(reader(0))
            End If
            reader.Close()
            ' For returnssss
            Dim bal123 As Integer
            bal123 = 0
            ' Same product and batch as above but only the RETURN series, which counts as stock
            ' coming back in.
            cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal123 = Val(reader(0))
            End If
            reader.Close()
            ' salewho
            Dim bal12w As Integer
            bal12w = 0
            ' The wholesale table stores quantity and free items in separate columns, so both are
            ' added to get the units that went out.
            cmd = New OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal12w = Val(reader(0))
            End If
            reader.Close()
            ' For returnssss
            Dim bal123w As Integer
            bal123w = 0
            cmd = New OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal123w = Val(reader(0))
            End If
            reader.Close()
            Dim balQP As Integer
            balQP = 0
            ' The estimate table follows the same pattern, with sales subtracted and RETURN rows
            ' added back.
            cmd = New OleDbCommand("select sum(totalloose) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                balQP = Val(reader(0))
            End If
            reader.Close()
            Dim balQPR As Integer
            balQPR = 0
            cmd = New OleDbCommand("select sum(totalloose) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname='RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                balQPR = Val(reader(0))
            End If
            reader.Close()

            ' purchase
            Dim bal1pur As Integer
            bal1pur = 0
            ' Purchase sums have no series filter, so every purchase row for the batch counts as
            ' an inflow.
            cmd = New OleDbCommand("select sum(totalloose) from purchaseentrydetail where batchno=? and productname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal1pur = Val(reader(0))
            End If
            reader.Close()
            ' purchase
            Dim bal1pure As Integer
            bal1pure = 0
            cmd = New OleDbCommand("select sum(totalloose) from purchaseentrydetailest where batchno=? and productname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal1pure = Val(reader(0))
            End If
            reader.Close()
            Dim bal5, bal4 As Integer
            bal4 = 0
            bal5 = 0
            ' Debit notes count as outflow only when returnmode is RETURN.
            cmd = New OleDbCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal5 = Val(reader(0))
            End If
            reader.Close()
            Dim bal2 As Integer
            bal2 = 0
            ' The breakage table uses its own column names (batchbr, productnamebr), but the
            ' binding order is still batch first, then product.
            cmd = New OleDbCommand("select sum(qtybr+freebr) from breakageexpiryentry where batchbr=? and productnamebr=?", connection.cnt)
            cmd.Parameters.AddWithValue("@batchbr", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productnamebr", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                bal2 = Val(reader(0))
            End If
            reader.Close()
            Dim trecredit As Integer
            trecredit = 0
            ' The column summed for credit-note returns depends on softwaretype: 1 uses
            ' totalloose, any other value uses saleqty plus salefree.
            If softwaretype = 1 Then
                cmd = New OleDbCommand("select sum(totalloose) from creditnotedetail cn where cn.batchno=? and cn.productname=? and cn.returnmode='RETURN'", connection.cnt)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) = True Then
                Else
                    ' This branch assigns the sum directly, without Val, and relies on implicit
                    ' conversion to Integer.
                    trecredit = reader(0)
                End If
                reader.Close()
            Else
                cmd = New OleDbCommand("select sum(saleqty+salefree) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", connection.cnt)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) = True Then
                Else
                    trecredit = Val(reader(0))
                End If
                reader.Close()
            End If

            Dim bal3 As Integer
            bal3 = 0
            ' The query returns opening packs and opening loose units as two columns, and only the
            ' first is tested for NULL.
            cmd = New OleDbCommand("select sum(oppqty),sum(opploose) from stockentry where batchno=? and productname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                ' Opening stock in loose units equals packs times the row's cell 4 plus loose
                ' units. For example, 2 packs × 10 + 3 loose = 23.
                bal3 = Val(reader(0)) * Val(DataGridView1sale.Rows(j).Cells(4).Value) + Val(reader(1))
            End If
            reader.Close()
            ' Worked example: opening 23 + purchase 50 + credit return 5 + sale return 2 gives
            ' totalsta = 80.
            totalsta = Val(Val(bal3) + Val(bal1pure) + Val(bal1pur) + Val(trecredit) + Val(bal123) + bal123w + balQPR)
            ' With sales 30, debit return 4 and breakage 1, bal1 = 35, so the update below stores
            ' 80 − 35 = 45.
            bal1 = Val(Val(bal4) + Val(bal12) + Val(bal5) + Val(bal2) + bal12w + balQP)
            ' The net number is concatenated into the SQL text, while the WHERE clause binds
            ' productname first and then batchno, matching its placeholder order.
            cmd = New OleDbCommand("update stockentry set totalstock=" & Val(totalsta) - Val(bal1) & " where productname=? and batchno=?", connection.cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            cmd.ExecuteNonQuery()
        Next
        Dim p, taxval1 As Integer
        p = 0
        Dim rowscount2 As Integer
        rowscount2 = DataGridView1sale.Rows.Count - 1
        ' This loop starts only after every batch has been updated, so each product total includes
        ' the freshly written batch figures. If a product appears on several rows, the same rollup
        ' simply repeats.
        For p = 0 To rowscount2
            cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(p).Cells(0).Value))
            reader = cmd.ExecuteReader
            ' An aggregate returns a single row, so the loop body runs once. A NULL total, where
            ' no stock rows exist, becomes 0.
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    taxval1 = 0
                Else
                    taxval1 = reader(0)
                End If
            End While
            reader.Close()
            ' The same per-product total goes into three columns. Qty_Loose is written as a quoted
            ' string, while the other two are written as bare numbers.
            cmd = New OleDbCommand("update productname set Qty_Loose='" & taxval1 & "',totallooseqty=" & taxval1 & ",qty=" & taxval1 & " where productname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(p).Cells(0).Value))
            cmd.ExecuteNonQuery()
        Next
    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown

    End Sub

    Private Sub txtamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamount.KeyPress
        ' Digit codes 48–57 pass through. Any other key except backspace (8) and period (46) is
        ' swallowed.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        ' A period is blocked when the text already contains one, which keeps at most one decimal
        ' point.
        If Asc(e.KeyChar) = 46 And txtamount.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtfreeqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfreeqty.KeyDown
        ' Enter moves focus to the discount field and shifts the yellow highlight to it. The End
        ' key calls middlecal instead.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Me.txtfreeqty.BackColor = Color.White
            Me.txtdisper.BackColor = Color.Yellow
            Me.txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If

    End Sub

    Private Sub txtfreeqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfreeqty.TextChanged


    End Sub

    Private Sub txtcasename_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcasename.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty box count is set to 0 so that the multiplication below always has a number.
            If txtcasename.Text = "" Then
                txtcasename.Text = 0
            End If
            ' Label61 holds the units per box. The message only warns the user, and the quantity
            ' is still calculated afterwards.
            If Me.Label61.Text = "0" Or Me.Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            ' Loose quantity equals boxes times units per box. For example, 3 × 12 = 36. If
            ' Label61 is empty, Val returns 0 and the quantity becomes 0.
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            Me.txtcasename.BackColor = Color.White
            Me.txtqty.Select()
        End If
    End Sub

    Private Sub txtcasename_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcasename.TextChanged

    End Sub

End Class
