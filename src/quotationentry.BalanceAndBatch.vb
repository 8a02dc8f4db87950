' Extends the quotation entry form with a party balance calculation, a pack-count column for the
' sale grid, and the keyboard flow that picks a product and then one of its stock batches.
' accountbalace sums the named party's amounts across the sale, purchase, note, journal,
' income/expense and POS tables, then shows the net balance and stores it on the account row. In
' the item grid, KeyUp fills in stock and rates, and Enter loads that product's batches into the
' batch grid. Enter in the batch grid then copies the chosen batch into the entry text boxes. All
' queries run on the form's shared cnt connection, and most reuse the shared cmd and reader
' fields, so each reader is closed before the next command opens another.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes, on each call, the balance of the party named in txtname. The result lands in the
    ''' form-level opdr, opcr, cramt, dramt and balance fields, on lblbackdues, and in balanceamt of
    ''' the matching accountnameentry row.
    ''' </summary>
    Public Sub accountbalace()
        Try
            ' Opening amounts are reset first, so a party with no opening figures contributes 0
            ' rather than the previous party's values.
            opdr = 0
            opcr = 0
            cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            reader = cmd.ExecuteReader
            ' If no account row matches, Read returns False and reading reader(0) throws, so the
            ' Catch shows the message and nothing further is computed or saved.
            reader.Read()
            ' Only oppdr is tested for null; when it is null, both opening figures stay 0 even if
            ' oppcr holds a value.
            If IsDBNull(reader(0)) = True Then
            Else
                opdr = Val(reader(0))
                opcr = Val(reader(1))
            End If
            reader.Close()
            ' These are Doubles, so each summed amount keeps its fractional part when
            ' assigned. Paise are kept when the totals are formed.
            Dim ds, ss, dd, pp, cc, uu, ee, pop, omo, oo, pio, oio, olo, poo, oop, dcd, ppu, pie, posr, roon As Double
            ss = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            ' SUM over no matching rows returns a single NULL, which this pattern turns into 0 by
            ' leaving the variable at its reset value; every query below repeats it.
            If IsDBNull(reader(0)) = True Then
            Else
                ss = Val(reader(0))
            End If
            reader.Close()

            dd = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                dd = Val(reader(0))
            End If
            reader.Close()

            pp = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                pp = Val(reader(0))
            End If
            reader.Close()

            cc = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentryest where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                cc = Val(reader(0))
            End If
            reader.Close()

            uu = 0
            ee = 0
            ' POS bills are matched on partyname rather than accountname; the billed amount goes
            ' to the debit side (uu) and the received amount to the credit side (ee).
            cmd = New OleDbCommand("select sum(salebillamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("@partyname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                uu = Val(reader(0))
            End If
            reader.Close()
            cmd = New OleDbCommand("select sum(recamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("@partyname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                ee = Val(reader(0))
            End If
            reader.Close()

            ds = 0
            cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                ds = Val(reader(0))
            End If
            reader.Close()

            pop = 0
            cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                pop = Val(reader(0))
            End If
            reader.Close()

            omo = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                omo = Val(reader(0))
            End If
            reader.Close()

            oo = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                oo = Val(reader(0))
            End If
            reader.Close()

            pio = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                pio = Val(reader(0))
            End If
            reader.Close()

            oio = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentryest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                oio = Val(reader(0))
            End If
            reader.Close()

            olo = 0
            ' olo takes journal credits and poo takes journal debits, so the two land on opposite
            ' sides of the final sums.
            cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                olo = Val(reader(0))
            End If
            reader.Close()
            poo = 0
            cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                poo = Val(reader(0))
            End If
            reader.Close()

            oop = 0
            cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                oop = Val(reader(0))
            End If
            reader.Close()

            dcd = 0
            cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                dcd = Val(reader(0))
            End If
            reader.Close()
            ppu = 0
            cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                ppu = Val(reader(0))
            End If
            reader.Close()

            pie = 0
            cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                pie = Val(reader(0))
            End If
            reader.Close()

            posr = 0
            ' Receipts recorded against purchase bills, regular (posr) and estimate (roon), are
            ' added to the debit side below.
            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                posr = Val(reader(0))
            End If
            reader.Close()

            roon = 0
            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                roon = Val(reader(0))
            End If
            reader.Close()

            ' Credits to the account: credit notes, income, journal credits, purchase bills
            ' (regular and estimate), and amounts received against the four sale tables and POS.
            cramt = Val(Val(ds) + Val(pop) + Val(olo) + Val(oop) + Val(ppu) + Val(omo) + Val(oio) + ee + pio + oo)
            ' Debits: sale bills from the four sale tables, POS billed amounts, journal debits,
            ' expenses, debit notes and purchase receipts.
            dramt = Val(Val(ss) + dd + pp + Val(uu) + Val(cc) + Val(poo) + Val(pie) + Val(dcd) + roon + posr)
            ' A positive balance means debits exceed credits. Example: opening debit 1000, debits
            ' 5000, opening credit 0 and credits 3500 give 1000 + 5000 − (0 + 3500) = 2500.
            balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
            lblbackdues.Text = balance
            ' The same figure shown in lblbackdues is written back as a number, and the update
            ' runs only if every query above succeeded.
            cmd = New OleDbCommand("update accountnameentry set balanceamt=" & Val(balance) & " where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' Closing an open reader here keeps the shared reader from being left open after a
            ' failure partway through the queries.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Fills grid column 15 of each sale row with a count in packs and loose units. The count comes
    ''' from the quantity in column 4 and the product's pack quantity, written as full packs, a
    ''' dash, then the remainder.
    ''' </summary>
    Sub casesprint()
        Try
            Dim p As String = ""

            ' One product lookup runs per grid row, so each row's column 15 depends only on its
            ' own product name and quantity.
            For r As Integer = 0 To DataGridView1sale.Rows.Count - 1
                ' Column 1 is the pack size, so a null or zero pack size skips the pack-count
                ' branch. A product with no row leaves column 15 unchanged.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", DataGridView1sale.Rows(r).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With no pack quantity, a row whose grid column 1 is empty or Nothing gets a
                    ' blank cell, and any other row gets 0.
                    If IsDBNull(reader(1)) = True Then
                        If DataGridView1sale.Rows(r).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(r).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(r).Cells(15).Value = 0
                        End If
                    ElseIf reader(1) = 0 Then
                        If DataGridView1sale.Rows(r).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(r).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(r).Cells(15).Value = 0
                        End If
                    Else
                        Dim pc As String = ""
                        Dim p1 As Integer = 0
                        Dim p2 As Integer = 0

                        ' Counting one unit at a time, p2 rolls over to 0 each time it reaches the
                        ' pack quantity, and p1 counts the rollovers. Example: quantity 25 with
                        ' pack quantity 12 gives "2 - 1", a quantity of 0 runs no loop and gives
                        ' "0 - 0", and 2.5 counts only its 2 whole units.
                        For t As Double = 0 To Val(Val(DataGridView1sale.Rows(r).Cells(4).Value)) - 1
                            p2 += 1
                            If p2 = reader(1) Then
                                p1 += 1
                                p2 = 0
                            End If
                        Next
                        pc = p1 & " - " & p2
                        DataGridView1sale.Rows(r).Cells(15).Value = pc
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Each key release in the sale grid shows the current row's column 0 value in Label112 before
    ''' itemcoloursetup runs.
    ''' </summary>
    Private Sub DataGridView1sale_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1sale.KeyUp
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value

        Call itemcoloursetup()
    End Sub

    Private Sub DataGridView4posgride_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4posgride.CellContentClick

    End Sub

    ''' <summary>
    ''' Shift reopens the item group box; Enter commits the highlighted product and moves on to
    ''' batch selection.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView4posgride.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If

        If e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = False
            DataGridView4batch.Show()
            GroupBox7batchdetails.Show()
            ' The batch grid is cleared first, so only the newly chosen product's batches are
            ' listed: one row per stockentry row, in the column order of the select.
            DataGridView4batch.Rows.Clear()
            cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView4posgride.CurrentRow.Cells(0).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            End While
            reader.Close()
            ' The product name is copied to txtproductname because productbatchdetails filters
            ' purchase details on that text box, not on the item grid.
            txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
            DataGridView4posgride.Hide()
            GroupBox7itemgride.Hide()
            ' Focus goes to the batch grid so that its KeyDown handles the next Enter or Escape.
            DataGridView4batch.Select()
        Else
        End If
    End Sub

    Private Sub DataGridView4posgride_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView4posgride.KeyPress

    End Sub

    Private Sub DataGridView4posgride_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView4posgride.KeyUp
        ' This block is skipped while CheckBox3 is checked; iteminfodetals runs on every key
        ' release either way.
        If CheckBox3.Checked = True Then

        Else
            If DataGridView4posgride.Rows.Count > 0 Then
                ' Stock is the total over all batches of the product. A null sum shows 0 in
                ' Label57 but leaves grid column 1 unchanged.
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", DataGridView4posgride.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        Label57.Text = "Item Stock : " & 0

                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", DataGridView4posgride.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                ' Every stockentry row for the product overwrites columns 3 and 4, so the last
                ' batch returned supplies the sale and purchase rates shown; a null sale rate sets
                ' both to 0.
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        DataGridView4posgride.CurrentRow.Cells(3).Value = 0
                        DataGridView4posgride.CurrentRow.Cells(4).Value = 0
                    Else
                        DataGridView4posgride.CurrentRow.Cells(3).Value = reader(0)
                        DataGridView4posgride.CurrentRow.Cells(4).Value = reader(1)
                    End If
                End While
                reader.Close()

            End If
        End If

        Call iteminfodetals()

    End Sub

    Private Sub DataGridView4batch_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4batch.CellClick
        ' Clicking a batch cell refreshes the purchase details for the batch under the cursor.
        Call productbatchdetails()
    End Sub

    Private Sub DataGridView4batch_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4batch.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows where the current batch came from, using the first purchaseentrydetail row that
    ''' matches the product name in txtproductname and the batch number in column 0 of the batch
    ''' grid.
    ''' </summary>
    Sub productbatchdetails()
        Try
            ' Labels are reset first. If no purchase row matches, Rows(0) throws, the Catch shows
            ' the message, and these placeholders stay visible.
            lbldisper.Text = "0"
            lblbillno.Text = "-"
            lblenteyno.Text = "-"
            lblsupplier.Text = "-"
            lblcompany.Text = "-"
            lbldate.Text = "-"

            Dim ds As New DataSet
            Dim da As OleDbDataAdapter
            Dim sc As OleDbCommandBuilder
            Dim str As String

            ' Columns 1 and 4 are the literal 0, so lblbillno and lblcompany show 0 whenever a row
            ' is found.
            str = "select disper1,0,entryno,accountname,0,invdate" & " from purchaseentrydetail" & " where productname=? and batchno=?"

            da = New OleDbDataAdapter(str, cnt)
            da.SelectCommand.Parameters.AddWithValue("@productname", txtproductname.Text)
            da.SelectCommand.Parameters.AddWithValue("@batchno", DataGridView4batch.CurrentRow.Cells(0).Value & "")

            sc = New OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseentrydetail")
            lbldisper.Text = ds.Tables(0).Rows(0)(0)
            lblbillno.Text = ds.Tables(0).Rows(0)(1)
            lblenteyno.Text = ds.Tables(0).Rows(0)(2)
            lblsupplier.Text = ds.Tables(0).Rows(0)(3)
            lblcompany.Text = ds.Tables(0).Rows(0)(4)
            lbldate.Text = ds.Tables(0).Rows(0)(5)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub DataGridView4batch_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView4batch.KeyDown
        ' Escape abandons the batch choice and returns focus to the item grid.
        If e.KeyCode = Keys.Escape Then
            GroupBox7batchdetails.Hide()
            DataGridView4posgride.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            If DataGridView4batch.Rows.Count > 0 Then
                ' Cell order follows the stockentry select in the item grid's Enter handler: 0 is
                ' the batch number, 1 the stock, 2 the MRP and 3 the sale rate.
                txtbatchno.Text = DataGridView4batch.CurrentRow.Cells(0).Value
                txtmrp.Text = DataGridView4batch.CurrentRow.Cells(2).Value
                txtsalerate.Text = DataGridView4batch.CurrentRow.Cells(3).Value
                lblstocktotal.Text = DataGridView4batch.CurrentRow.Cells(1).Value
                txtsalerate.Select()
                DataGridView4batch.Hide()
                GroupBox7batchdetails.Hide()
                If incusiverate = 1 Then
                    ' When incusiverate is 1, the rate just copied from the batch is replaced by
                    ' salerateitem with tax taken out: rate − rate × tax / (100 + tax), rounded to
                    ' 2 places. Example: 118 at 18% gives 118 − 118 × 18 / 118 = 100.
                    txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)

                End If
            Else
                ' An empty batch grid sends the user back to the product name box to choose again.
                MsgBox("< Please Select Correct Batch >")
                GroupBox7batchdetails.Hide()
                txtproductname.Select()
            End If
        Else
        End If
    End Sub

    Private Sub DataGridView4batch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView4batch.KeyPress
        ' Typed characters in the batch grid also refresh the purchase details labels for the
        ' current batch.
        Call productbatchdetails()
    End Sub

End Class
