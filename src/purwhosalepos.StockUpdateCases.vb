' Recomputes stock for each product and batch listed in the sale grid, and supports keyboard entry
' on the wholesale sale form. salestockupdatewho sums every inflow and outflow table for each grid
' row's batch and writes the balance to stockentry.totalstock. It then adds up the batch balances
' of each product into productname. casesprint turns each row's quantity into a packs-and-loose
' string in column 15, and the key handlers move focus between entry fields and open the batch
' list for a chosen product. The database methods share connection.cmd and connection.reader on
' connection.cnt, and they close each reader before the next command runs.
Imports System.Data.OleDb
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes two passes over DataGridView1sale, where column 0 holds the product name and column 1
    ''' the batch. The first pass must finish before the second, because the product totals read
    ''' back the totalstock values it writes. The balance is inflows minus outflows. Opening stock,
    ''' purchases, estimate purchases, credit note returns and the three RETURN series count in.
    ''' Counter sales, wholesale sales, estimate sales, debit note returns and breakage or expiry
    ''' count out. Example: opening 27, purchases 100 and returns 5 give 132 in; sales 40 and
    ''' breakage 2 give 42 out; totalstock becomes 90.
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
            ' Each total is reset for every row so that a row whose query finds nothing does not
            ' inherit the previous row's figure. SUM over no matching rows returns NULL, and the
            ' IsDBNull branch then leaves the total at 0.
            apur_qty_bank = 0
            ' OleDb binds ? placeholders by position, so the batch (column 1) is added first and
            ' the product (column 0) second, to match batchno=? and productname=?.
            connection.cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            ' An aggregate query without GROUP BY yields exactly one row, so a single Read is
            ' enough.
            connection.reader.Read()
            If IsDBNull(connection.reader(0)) Then
            Else
                apur_qty_bank = Val(connection.reader(0))
            End If
            connection.reader.Close()

            asale_ret_bank = 0
            ' The RETURN series sum is added to stock at the end, while the non-return sum above
            ' is subtracted.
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
            ' Purchases carry no series filter, so every purchaseentrydetail row for the pair
            ' counts as inflow.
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
            ' sale_qty_totl is zeroed here and accumulated only once, in the outflow sum below.
            sale_qty_totl = 0

            apur_qty_pos = 0
            ' Debit note lines with returnmode RETURN are counted as outflow.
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
            ' With softwaretype 1, credit note quantities are taken from totalloose; otherwise
            ' saleqty plus salefree is summed. Either way the result counts as inflow.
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
            ' pack2 is the number of units per pack, used to turn the opening packs in stockentry
            ' into loose units.
            connection.cmd = New OleDbCommand("select pack2 from productname where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            Dim pack_size As Double = Val("" & connection.cmd.ExecuteScalar())
            ' Opening stock is summed over every stockentry row for the batch and product, with
            ' packs and loose units summed separately.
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

            ' pur_qty_select is reused here to hold total inflow, replacing the purchase sum read
            ' earlier.
            pur_qty_select = Val(Val(op_qty_select) + Val(pur_qty_est) + Val(pur_qty_select) + Val(asale_repl) + Val(asale_ret_bank) + asale_ret_select + asale_ret_est)
            sale_qty_totl = Val(Val(sale_qty_totl) + Val(apur_qty_bank) + Val(apur_qty_pos) + Val(asale_ret_pos) + apur_qty_select + apur_qty_est)
            ' The balance is placed into the SQL text as a number. Product and batch are bound in
            ' the order productname then batchno, to match this WHERE clause. Every stockentry row
            ' for the pair receives the same total.
            connection.cmd = New OleDbCommand("update stockentry set totalstock=" & Val(pur_qty_select) - Val(sale_qty_totl) & " where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(m).Cells(1).Value)
            connection.cmd.ExecuteNonQuery()
        Next
        ' A product listed on several grid rows is summed and written once per row; each pass
        ' produces the same figure.
        For j = 0 To DataGridView1sale.Rows.Count - 1
            connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(j).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader()
            ' The aggregate returns one row, so the loop sets s once. A product with no stockentry
            ' rows gives NULL, and s becomes 0.
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    s = 0
                Else
                    s = connection.reader(0)
                End If
            End While
            connection.reader.Close()
            ' The same total goes into three columns: Qty_Loose is written as a quoted string, and
            ' the other two as numbers.
            connection.cmd = New OleDbCommand("update productname set Qty_Loose='" & s & "',totallooseqty=" & s & ",qty=" & s & " where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(j).Cells(0).Value)
            connection.cmd.ExecuteNonQuery()
        Next
    End Sub


    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown
    End Sub


    Private Sub txtamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamount.KeyPress
        ' Digits pass through, and backspace (8) and the decimal point (46) are also allowed.
        ' Every other character is suppressed by setting Handled.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then ' 0-9 only

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If

        ' A second decimal point is blocked when the text already contains one.
        If Asc(e.KeyChar) = 46 And txtamount.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtfreeqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfreeqty.KeyDown
        ' Enter moves the yellow highlight and focus from the free quantity field to the discount
        ' field; End runs middlecal instead.
        If e.KeyCode = Keys.Enter Then
            txtfreeqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            Call middlecal()
        End If
    End Sub

    Private Sub txtfreeqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfreeqty.TextChanged

    End Sub


    Private Sub txtcasename_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcasename.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty case count is set to 0 so that the multiplication below has a number.
            If txtcasename.Text = "" Then
                txtcasename.Text = 0
            End If
            ' The warning does not stop the entry: the quantity is still computed, and it becomes
            ' 0 when the box quantity is 0.
            If Label61.Text = "0" Or Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            ' Quantity is cases times the box quantity in Label61; for example, 3 cases with 12
            ' per box gives 36. Focus then moves to the quantity field.
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            txtcasename.BackColor = Color.White
            txtqty.Select()
        End If
    End Sub

    Private Sub txtcasename_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcasename.TextChanged

    End Sub
    ''' <summary>
    ''' Fills column 15 of each sale row with the quantity from column 4, split into full packs and
    ''' loose units using packqty from productname. A product with no productname row leaves its
    ''' cell unchanged. When packqty is NULL or 0, the cell is blank for a row with an empty batch
    ''' cell and 0 otherwise.
    ''' </summary>
    Public Sub casesprint()
        Try
            Dim strpas As String = ""
            Dim strPacksiz As String
            Dim cntr, i As Integer
            Dim intVal As Integer
            Dim z As Double
            For i = 0 To DataGridView1sale.Rows.Count - 1
                ' Only the second column, packqty, is read; the constant 1 is not used.
                connection.cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(i).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read
                    If IsDBNull(connection.reader(1)) Then
                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0
                        End If
                    Else
                        If connection.reader(1) = 0 Then
                            If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                                DataGridView1sale.Rows(i).Cells(15).Value = ""
                            Else
                                DataGridView1sale.Rows(i).Cells(15).Value = 0
                            End If
                        Else
                            strPacksiz = ""
                            cntr = 0
                            intVal = 0
                            ' Counts units one by one and wraps intVal back to 0 at each full
                            ' pack. Example: 27 units with packqty 12 gives "2 - 3". Packqty 0
                            ' or NULL is handled above. The loop runs once
                            ' per unit.
                            For z = 0 To Val(Val(DataGridView1sale.Rows(i).Cells(4).Value)) - 1
                                intVal = intVal + 1
                                If intVal = connection.reader(1) Then
                                    cntr = cntr + 1
                                    intVal = 0
                                End If
                            Next
                            ' A quantity of 0 or less skips the counting loop, leaving both
                            ' counters at 0 and giving "0 - 0".
                            strPacksiz = cntr & " - " & intVal
                            DataGridView1sale.Rows(i).Cells(15).Value = strPacksiz
                        End If
                    End If
                End While
                connection.reader.Close()
            Next
        Catch ex As Exception
            ' The reader may still be open when a row fails mid-read, so it is closed here to let
            ' later commands on the shared connection run. Rows after the failing one are not
            ' processed.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1sale_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyUp

        ' Runs itemcoloursetup after every key release in the sale grid.
        Call itemcoloursetup()
    End Sub

    Private Sub DataGridView4posgride_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4posgride.CellContentClick

    End Sub

    Private Sub DataGridView4posgride_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyDown
        ' Shift only shows the item group box; it does not change the selection.
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        ' Enter loads every stockentry batch of the current product into the batch grid, in the
        ' column order batchno, totalstock, mrprate, SaleRate, purrate, traderate, scheme,
        ' expirydate, then hands focus to that grid.
        If e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = False
            DataGridView4batch.Show()
            GroupBox7batchdetails.Show()
            ' Rows are cleared first so that batches from a previously chosen product are not left
            ' in the list.
            DataGridView4batch.Rows.Clear()
            connection.cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView4posgride.CurrentRow.Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
            End While
            connection.reader.Close()
            ' The chosen product name is copied into txtproductname before the product grid is
            ' hidden.
            txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
            DataGridView4posgride.Hide()
            GroupBox7itemgride.Hide()
            DataGridView4batch.Select()

        Else

        End If

    End Sub

    Private Sub DataGridView4posgride_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4posgride.KeyPress


    End Sub
End Class
