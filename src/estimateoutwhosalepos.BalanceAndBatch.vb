' Works out a party's outstanding balance from the ledger tables and shows it, fills a
' cases-and-loose column in the sale grid, and drives the step from the product picker grid to its
' stock batches and then to that batch's purchase details. Every method shares the form-level cnt
' connection and reuses the cmd and reader fields, so each reader is closed before the next
' command runs. Pressing Enter in DataGridView4posgride fills DataGridView4batch and sets
' txtproductname. Clicking a batch row then calls productbatchdetails, which reads both
' txtproductname and the batch number in cell 0 of the selected batch row.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one query per source table for the name in txtname.Text, splits the sums into debit and
    ''' credit totals, and derives balance = (opdr + dramt) - (opcr + cramt). It shows the result in
    ''' lblbackdues and writes it back to accountnameentry.
    ''' </summary>
    Public Sub accountbalace()
        Try
            ' opdr and opcr are reset on each call so an earlier party's opening figures cannot
            ' carry over. Only oppdr is tested for null, so a null oppdr leaves both opening
            ' figures at zero even when oppcr holds a value.
            opdr = 0
            opcr = 0
            cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                opdr = Val(reader(0))
                opcr = Val(reader(1))
            End If
            reader.Close()

            ' A SUM query always returns one row, so Read succeeds even for a party with no
            ' entries and the sum comes back null, which leaves the total at zero. Val gives a
            ' Double, and storing it in an Integer rounds away any fraction.
            Dim qntysell As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                qntysell = Val(reader(0))
            End If
            reader.Close()

            Dim qntysellesti As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                qntysellesti = Val(reader(0))
            End If
            reader.Close()

            Dim qntysellwhoest As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                qntysellwhoest = Val(reader(0))
            End If
            reader.Close()

            Dim rate As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentryest where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                rate = Val(reader(0))
            End If
            reader.Close()
            Dim qntysellpost As Integer = 0
            Dim qntysellpostreturn As Integer = 0
            ' saleposdetails is matched on partyname, not accountname. Its bill amount counts as a
            ' debit and its received amount (recamt) counts as a credit.
            cmd = New OleDbCommand("select sum(salebillamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                qntysellpost = Val(reader(0))
            End If
            reader.Close()
            cmd = New OleDbCommand("select sum(recamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                qntysellpostreturn = Val(reader(0))
            End If
            reader.Close()
            Dim creditnote As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                creditnote = Val(reader(0))
            End If
            reader.Close()
            Dim incomeexp As Integer = 0
            cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                incomeexp = Val(reader(0))
            End If
            reader.Close()
            Dim recamtsal As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                recamtsal = Val(reader(0))
            End If
            reader.Close()
            Dim recamtsalwho As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                recamtsalwho = Val(reader(0))
            End If
            reader.Close()
            Dim recamtsalwhoest As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                recamtsalwhoest = Val(reader(0))
            End If
            reader.Close()
            Dim recamtsaleest As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentryest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                recamtsaleest = Val(reader(0))
            End If
            reader.Close()

            Dim jornalnc As Integer = 0
            cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                jornalnc = Val(reader(0))
            End If
            reader.Close()

            Dim jornalnd As Integer = 0
            cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                jornalnd = Val(reader(0))
            End If
            reader.Close()

            ' Despite the variable name, this is the purchase net total, and it is added to the
            ' credit side further down.
            Dim creditnoteradio As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                creditnoteradio = Val(reader(0))
            End If
            reader.Close()
            Dim debitnote As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                debitnote = Val(reader(0))
            End If
            reader.Close()
            Dim purchaseestimate As Integer = 0
            cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                purchaseestimate = Val(reader(0))
            End If
            reader.Close()
            Dim indirectexp As Integer = 0
            cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                indirectexp = Val(reader(0))
            End If
            reader.Close()
            Dim recamtpur As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read()
            If IsDBNull(reader(0)) = True Then
            Else
                recamtpur = Val(reader(0))
            End If
            reader.Close()
            Dim recamtpurest As Integer = 0
            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            reader.Read
            If IsDBNull(reader(0)) = True Then
            Else
                recamtpurest = Val(reader(0))
            End If
            reader.Close()
            ' The credit side is credit notes, other income, journal credits, purchase and
            ' purchase-estimate net amounts, and the amounts received on all four sale tables and
            ' on the POS sales.
            cramt = Val(Val(creditnote) + Val(incomeexp) + Val(jornalnc) + Val(creditnoteradio) + Val(purchaseestimate) + Val(recamtsal) + Val(recamtsaleest) + qntysellpostreturn + recamtsalwhoest + recamtsalwho)
            ' The debit side is the net amounts of all four sale tables, POS bill amounts, journal
            ' debits, indirect expenses, debit notes, and the amounts recorded as received on both
            ' purchase tables.
            dramt = Val(Val(qntysell) + qntysellesti + qntysellwhoest + Val(qntysellpost) + Val(rate) + Val(jornalnd) + Val(indirectexp) + Val(debitnote) + recamtpurest + recamtpur)
            ' With opdr 1000, opcr 0, dramt 5000 and cramt 3500, the balance is (1000 + 5000) - (0
            ' + 3500) = 2500. A positive result means debits exceed credits.
            balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
            lblbackdues.Text = balance
            ' balanceamt is updated only after every query above has succeeded, because any
            ' exception jumps to the Catch block before this point.
            cmd = New OleDbCommand("update accountnameentry set balanceamt=? where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(balance))
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' On any error the message is shown, and neither lblbackdues nor balanceamt is changed
            ' by this call.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' For each sale row, looks up the pack quantity of the product named in cell 0 and writes the
    ''' cases and loose pieces for the quantity in cell 4 into cell 15.
    ''' </summary>
    Public Sub casesprint()
        Try
            Dim y As String
            y = ""
            For i = 0 To DataGridView1sale.Rows.Count - 1
                ' A null or zero packqty takes the branches below; a product name with no match
                ' leaves column 15 as it was.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                ' If several productname rows match, each one overwrites cell 15 in turn, so the
                ' last row read decides the value.
                While reader.Read
                    If IsDBNull(reader(1)) = True Then
                        ' With no usable pack size, cell 15 stays blank when cell 1 is blank and
                        ' is set to 0 otherwise.
                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0
                        End If
                    Else
                        If reader(1) = 0 Then
                            If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                                DataGridView1sale.Rows(i).Cells(15).Value = ""
                            Else
                                DataGridView1sale.Rows(i).Cells(15).Value = 0
                            End If
                        Else
                            Dim str As String
                            str = ""
                            Dim total As Integer
                            total = 0
                            Dim numberofboxpot As Integer
                            numberofboxpot = 0
                            ' Counts the quantity in cell 4 one piece at a time and turns each
                            ' full pack into a case. For a quantity of 25 and packqty 12, column
                            ' 15 becomes "2 - 1". A packqty larger than the quantity puts every
                            ' piece in the loose count, e.g. "0 - 25".
                            For j = 0 To Val(Val(DataGridView1sale.Rows(i).Cells(4).Value)) - 1
                                numberofboxpot = numberofboxpot + 1
                                If numberofboxpot = reader(1) Then
                                    total = total + 1
                                    numberofboxpot = 0
                                End If
                            Next
                            ' The loop gives the same result as quantity \ packqty and quantity
                            ' Mod packqty. A quantity of zero or less never enters the loop and
                            ' gives "0 - 0".
                            str = total & " - " & numberofboxpot
                            DataGridView1sale.Rows(i).Cells(15).Value = str
                        End If
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The item colouring is rerun after every key release in the sale grid.
    ''' </summary>
    Private Sub DataGridView1sale_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyUp
        itemcoloursetup()
    End Sub
    Private Sub DataGridView4posgride_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4posgride.CellContentClick

    End Sub

    ''' <summary>
    ''' Shift shows the item group box. Enter loads every stock batch of the highlighted product and
    ''' moves focus to the batch grid, where the next step begins.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = False
            DataGridView4batch.Show()
            GroupBox7batchdetails.Show()
            ' Old rows are cleared so batches from a previously chosen product are not mixed with
            ' the new ones.
            DataGridView4batch.Rows.Clear()
            ' The column order must match DataGridView4batch's columns. batchno lands in cell 0,
            ' which productbatchdetails later reads as the batch key.
            cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read()
                DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            End While
            reader.Close()
            ' The product name is copied here because productbatchdetails reads it from
            ' txtproductname rather than from the picker grid, which is hidden next.
            txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
            DataGridView4posgride.Hide()
            GroupBox7itemgride.Hide()
            DataGridView4batch.Select()
        Else

        End If

    End Sub

    Private Sub DataGridView4posgride_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4posgride.KeyPress

    End Sub

    ''' <summary>
    ''' Unless CheckBox3 is checked, each key release refreshes the current picker row's total stock
    ''' and rates from stockentry. iteminfodetals runs in either case.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyUp
        If CheckBox3.Checked = False Then
            If DataGridView4posgride.Rows.Count > 0 Then
                cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                ' A null sum, meaning no stock rows, sets the label to 0 but leaves cell 1 as it
                ' was.
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = reader(0)
                    End If
                End While
                reader.Close()
                ' The query returns one row per batch, so the loop leaves the last row's rates in
                ' cells 3 and 4. Only salerate is checked for null, and a null salerate zeroes
                ' both cells.
                cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                ' With no matching batch, the loop body never runs and cells 3 and 4 keep their
                ' previous values.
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
        iteminfodetals()
    End Sub

    Private Sub DataGridView4batch_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4batch.CellClick
        productbatchdetails()
    End Sub

    Private Sub DataGridView4batch_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4batch.CellContentClick

    End Sub
    ''' <summary>
    ''' Shows the discount, entry number, supplier and date of the purchase that brought in the
    ''' selected batch. The product comes from txtproductname and the batch number from cell 0 of
    ''' the batch grid's current row.
    ''' </summary>
    Public Sub productbatchdetails()
        Try
            ' The labels are reset first, so if no purchase row matches, Rows(0) throws, the Catch
            ' shows the message, and the labels keep these placeholders instead of the previous
            ' batch's details.
            lbldisper.Text = "0"
            lblbillno.Text = "-"
            lblenteyno.Text = "-"
            lblsupplier.Text = "-"
            lblcompany.Text = "-"
            lbldate.Text = "-"
            Dim ds As New DataSet
            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            Dim sqlselect As String
            ' The second and fifth columns are the constant 0, so a successful lookup always shows
            ' "0" for the bill number and the company.
            sqlselect = "select disper1,0,entryno,accountname,0,invdate from purchaseentrydetail where productname=? and batchno=?"
            da = New OleDbDataAdapter(sqlselect, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4batch.CurrentRow.Cells(0).Value))
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseentrydetail")
            ' Only the first matching purchase row is used, even when the same product and batch
            ' appear on several purchase entries.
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

End Class
