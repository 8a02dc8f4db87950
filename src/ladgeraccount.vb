' Builds a searchable ledger list in a Windows form, where typing into the grid filters accounts,
' or employees when the group box reads "EMPLOY", by name. Each keystroke edits the search text in
' lblsearch and then rebuilds the whole grid. The rebuild runs a LIKE query through the shared
' cmd, reader and cnt objects, then works out each row's balance from many per-account SUM
' queries, then adds a total row and fills the debit and credit text boxes. Every query closes
' reader before the next one opens it, so the steps must stay in sequence on the one connection.
Imports System.Data.OleDb
Partial Public Class ladgeraccount
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtdr As System.Windows.Forms.TextBox
    Friend WithEvents txtcr As System.Windows.Forms.TextBox
    Friend WithEvents txtbal As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents cmbgroupname As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Scratch credit and debit sums for the row being computed; the balance loop overwrites them
    ''' for each row, so they hold only the last row's values afterwards.
    ''' </summary>
    Dim dramttotal As Decimal
    Dim cramttotal As Decimal
    ''' <summary>
    ''' When zero, the account query fills the last column from the stored balanceamt; any other
    ''' value loads 0 there instead.
    ''' </summary>
    Dim realtimebalanceshow As Decimal
    Dim balance As Integer
    Dim totop As Integer
    ''' <summary>
    ''' totdr and totc collect the debit and credit columns over all data rows before the total row
    ''' is added.
    ''' </summary>
    Dim totdr As Integer
    Dim totc As Integer
    Dim totb As Integer
    Dim partymob As Integer

    ''' <summary>
    ''' Turns keystrokes on the grid into a type-to-search box. Control keys other than Backspace
    ''' (8) and Enter (13) are ignored. Backspace trims one character, a printable key is appended,
    ''' and Enter leaves the text as is but still reruns the search. For example, typing "R", "A",
    ''' then Backspace leaves lblsearch as "R", and the grid is rebuilt after each key.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 _
                                                AndAlso Asc(e.KeyChar) <> 13 Then
            Exit Sub
        Else
            If Asc(e.KeyChar) = 8 Then
                If lblsearch.Text <> "" Then
                    ' The empty check stops Remove from being called with index -1 on an empty
                    ' search string.
                    lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                End If
            Else
                If Not Asc(e.KeyChar) = 13 Then
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
            End If
        End If
        Try
            ' Clearing the grid and zeroing every total first keeps figures from the previous
            ' search from carrying into this one; assigning Nothing to a Decimal sets it to 0.
            DataGridView1.Rows.Clear()
            txtdr.Text = 0
            txtcr.Text = 0
            txtbal.Text = 0
            cramttotal = Nothing
            dramttotal = Nothing
            balance = 0
            totop = 0
            totdr = 0
            totc = 0
            totb = 0
            partymob = 0
            ' Employee rows have only four cells filled, so their balance columns start empty and
            ' Val later reads them as 0.
            If cmbgroupname.Text = "EMPLOY" Then
                cmd = New OleDbCommand("select empolynameid,fullname,primerpost,mob1 from employname where fullname like ? order by fullname asc", cnt)
                ' The % wildcards on both sides match the search text anywhere in the name, and an
                ' empty search lists every record.
                cmd.Parameters.AddWithValue("@search", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))

                End While
                reader.Close()

            ElseIf realtimebalanceshow = 0 Then

                ' The literal 0 fills the debit column so the loop below can set it. The sixth
                ' column gets the stored balance, which the loop replaces only for sundry creditor
                ' rows.
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,balanceamt from accountnameentry where accname like ? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("@search", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read = True

                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))

                End While
                reader.Close()
            Else
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where accname like ? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("@search", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read = True

                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))

                End While
                reader.Close()
            End If
            ' The loop runs only over the search results, because the separator and total rows are
            ' added after it ends.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim oop As Integer = 0
                Dim op As Integer = 0
                ' Employees have no opening balances in accountnameentry, so oop and op stay 0 for
                ' them.
                If (cmbgroupname.Text <> "EMPLOY") Then
                    cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    ' If no account has this exact name, Read returns False and Item(0) throws,
                    ' which the Catch below reports. Item(1) is read only when the opening debit
                    ' is not null.
                    reader.Read()
                    If IsDBNull(reader.Item(0)) = True Then
                    Else
                        oop = Val(reader.Item(0))
                        op = Val(reader.Item(1))
                    End If
                    reader.Close()
                End If

                ' Each SUM query returns one row. Its value is DBNull when the account has no
                ' matching records, and the variable then keeps 0. Val returns a Double, and
                ' storing it in these Integer variables rounds each sum to a whole number.
                Dim saless As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    saless = Val(reader.Item(0))
                End If
                reader.Close()

                Dim salesw As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salesw = Val(reader.Item(0))
                End If
                reader.Close()

                Dim salewest As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salewest = Val(reader.Item(0))
                End If
                reader.Close()

                Dim creditnote As Integer = 0
                Dim receivenote As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    ' The credit note total is stored in receivenote, which is what the credit
                    ' side adds, while creditnote stays 0 on the debit side.
                    receivenote = Val(reader.Item(0))
                End If
                reader.Close()

                Dim incomeamt As Integer = 0
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    incomeamt = Val(reader.Item(0))
                End If
                reader.Close()


                Dim receivesalessaless As Integer = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    receivesalessaless = Val(reader.Item(0))
                End If
                reader.Close()

                Dim receivesalessw As Integer = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    receivesalessw = Val(reader.Item(0))
                End If
                reader.Close()

                Dim receivesalesswest As Integer = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    receivesalesswest = Val(reader.Item(0))
                End If
                reader.Close()
                Dim cashinhandsaless As Integer = 0
                Dim cashinhandsalessw As Integer = 0
                ' Only the row named exactly "CASH-IN-HAND" gets cash receipts. These are summed
                ' over every record of both tables with no account filter, and they count only in
                ' the non-sundry branch below.
                If DataGridView1.Rows(i).Cells(1).Value = "CASH-IN-HAND" Then

                    cmd = New OleDbCommand("select sum(cashreceiveamt) from saleentrywho", cnt)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) = True Then
                    Else
                        cashinhandsaless = Val(reader.Item(0))
                    End If
                    reader.Close()


                    cmd = New OleDbCommand("select sum(cashreceiveamt) from saleentrywhoest", cnt)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) = True Then
                    Else
                        cashinhandsalessw = Val(reader.Item(0))
                    End If
                    reader.Close()
                End If

                ' purchasenote, purchasewest and expenseaddition are never assigned in this
                ' method, so they add 0 to the totals.
                Dim purchasenote As Integer = 0
                Dim purchasewest As Integer = 0
                Dim purchaseentry As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purchaseentry = Val(reader.Item(0))
                End If
                reader.Close()
                Dim paymentnote As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    paymentnote = Val(reader.Item(0))
                End If
                reader.Close()

                Dim purchaseest As Integer = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purchaseest = Val(reader.Item(0))
                End If
                reader.Close()
                Dim expenseaddition As Integer = 0
                Dim expense As Integer = 0
                cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    expense = Val(reader.Item(0))
                End If
                reader.Close()
                Dim hospitalexpense As Integer = 0
                cmd = New OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    hospitalexpense = Val(reader.Item(0))
                End If
                reader.Close()

                Dim receivepurchaseentryest As Integer = 0
                Dim reveivepurchaseentry As Integer = 0
                cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    reveivepurchaseentry = Val(reader.Item(0))
                End If
                reader.Close()
                cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    receivepurchaseentryest = Val(reader.Item(0))
                End If
                reader.Close()
                ' Sundry creditor rows show credit minus debit in the credit column (5), and all
                ' other rows show debit minus credit in the debit column (4). For example, op 500
                ' and receivenote 200 give credit 700, while oop 100 and saless 1000 give debit
                ' 1100. A non-sundry row then shows |1100 - 700| = 400 in column 4. Math.Abs drops
                ' the sign, so a row whose credit exceeds its debit still shows a positive amount
                ' in its column.
                If DataGridView1.Rows(i).Cells(2).Value = "COMPANY-SUNDRY CRE" Then

                    cramttotal = Val(op + Val(receivenote) + Val(incomeamt) + Val(receivesalessw) + Val(purchasenote) + Val(purchaseentry) + Val(purchaseest) + Val(expenseaddition) + Val(receivesalessaless) + Val(receivesalesswest))

                    dramttotal = Val(oop + Val(saless) + Val(salesw) + Val(creditnote) + Val(salewest) + Val(purchasewest) + Val(expense) + Val(paymentnote) + receivepurchaseentryest + reveivepurchaseentry)
                    DataGridView1.Rows(i).Cells(5).Value = Math.Abs(Math.Round(Val(cramttotal) - Val(dramttotal), 2))

                Else
                    cramttotal = Val(op + Val(receivenote) + Val(incomeamt) + Val(receivesalessw) + Val(purchasenote) + Val(purchaseentry) + Val(purchaseest) + Val(expenseaddition) + Val(receivesalessaless) + Val(receivesalesswest) + Val(cashinhandsalessw) + Val(cashinhandsaless))

                    ' Hospital voucher expenses add to the debit side only for rows outside the
                    ' sundry creditor group.
                    dramttotal = Val(oop + Val(saless) + Val(salesw) + Val(creditnote) + Val(salewest) + Val(purchasewest) + Val(expense) + Val(paymentnote) + receivepurchaseentryest + reveivepurchaseentry + hospitalexpense)
                    DataGridView1.Rows(i).Cells(4).Value = Math.Abs(Math.Round(Val(dramttotal) - Val(cramttotal), 2))


                End If
            Next

            ' Non-sundry rows still hold the stored balance (or 0) in column 5 from the first
            ' query, so totc also includes those values.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                totdr = totdr + Val(DataGridView1.Rows(i).Cells(4).Value)
                totc = totc + Val(DataGridView1.Rows(i).Cells(5).Value)
            Next

            ' The separator and total rows are added only after summing, so the totals are not
            ' counted in themselves. Their first cell is 0, and that column is hidden below.
            DataGridView1.Rows.Add(0, "-", "-", "-", "-", "-")
            DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))

            txtdr.Text = Val(totdr)
            txtcr.Text = Val(totc)
            ' totb is zeroed at the start and not changed afterwards, so the balance box shows 0.
            txtbal.Text = Val(totb)

            ' Setting the box to checked just before testing it means the id column is hidden
            ' after every rebuild.
            CheckBox1.Checked = True
            If CheckBox1.Checked = True Then
                DataGridView1.Columns(0).Visible = False
            Else
                DataGridView1.Columns(0).Visible = True
            End If

            ' The count covers every account in the table, not just those matching the search.
            cmd = New OleDbCommand("select count(accname) from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True

                Label8.Text = "No Of Account :- " & reader.Item(0)
            End While
            reader.Close()

            ' Focus goes back to the grid so the next keystroke reaches this handler and keeps
            ' refining the search.
            DataGridView1.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Up and Down arrows in the text box move focus to the grid, so the user can browse the
    ''' results with the keyboard.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Up Then

            DataGridView1.Select()

        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1.Select()
        End If
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub cmbgroupname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupname.KeyDown

    End Sub

    Private Sub cmbgroupname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgroupname.SelectedIndexChanged

    End Sub

End Class
