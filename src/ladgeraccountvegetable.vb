' Shows a ledger-balance grid of accounts (or employees) with a debit and credit balance for each
' row, using the shared OleDb command, reader and connection objects this form works through. Load
' fills a group combo, lists the accounts, then asks whether to stop there with zero balances or
' to compute every row's balance. The computation runs a series of SUM queries per row against the
' sale, purchase, note, income/expense, journal and voucher tables, adds them into a debit side
' and a credit side, and appends a totals row. Each reader is closed before the next
' ExecuteReader, so only one reader is open on the connection at a time.
Imports System.Data.OleDb
Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Friend WithEvents dramt As System.Windows.Forms.TextBox
    Friend WithEvents cramt As System.Windows.Forms.TextBox
    Friend WithEvents txtdr As System.Windows.Forms.TextBox
    Friend WithEvents txtcr As System.Windows.Forms.TextBox
    Friend WithEvents txtbal As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbgroupname As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' Per-row credit and debit sums; each row overwrites them, so after the loop they hold the
    ''' last row's figures.
    ''' </summary>
    Dim dramttotal, cramttotal As Decimal
    ''' <summary>
    ''' totdr and totc accumulate the grid's debit (cell 4) and credit (cell 5) columns for the
    ''' totals row and text boxes; Load resets them to zero before use.
    ''' </summary>
    Dim balance, totop, totdr, totc, totb As Integer
    Dim partymob As Integer
    ''' <summary>
    ''' Fills the combo, lists accounts with zero balances and, if the user answers No to the
    ''' prompt, replaces those zeros with computed balances and adds totals. Any exception shows its
    ''' message and abandons the rest of Load, leaving whatever rows were already added.
    ''' </summary>
    Private Sub ladgeraccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both the distinct groups and the party-debtor account names go into the same combo,
            ' groups first.
            cmd = New OleDbCommand("select distinct accgroup from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbgroupname.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbgroupname.Items.Add(reader(0))
            Loop
            reader.Close()
            ' Clears the grid and resets every total so the grid and text boxes start from zero.
            DataGridView1.Rows.Clear()
            txtdr.Text = 0
            txtcr.Text = 0
            txtbal.Text = 0
            cramttotal = 0
            dramttotal = 0
            balance = 0
            totop = 0
            totdr = 0
            totc = 0
            totb = 0
            partymob = 0
            ' The branch depends on whatever text the combo holds when Load runs; the employee
            ' list has no opening balances and puts the post, not a group, in cell 2.
            If cmbgroupname.Text = "EMPLOY" Then
                cmd = New OleDbCommand("select empolynameid,fullname,primerpost,mob1 from employname order by fullname asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0)
                Loop
                reader.Close()
            Else
                ' Supplier accounts are listed first and every other group after them, each
                ' alphabetically; the literal 0,0 columns fill the debit and credit cells with
                ' zero.
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where accgroup='SUPPLIER-SUNDRY CRE' order by accname asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                Loop
                reader.Close()
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where accgroup<>'SUPPLIER-SUNDRY CRE' order by accname asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                Loop
                reader.Close()
            End If
            ' Label9 records the answer to the prompt: Y keeps the zero-balance list as loaded, N
            ' means balances were computed.
            Label9.Text = "Y"
            If MsgBox("DO YOU WANT TO LOAD ZER0 BALANCE DATA : ", vbYesNo + vbInformation) = vbNo Then
                Label9.Text = "N"
                Dim i, k, crop, dropo As Integer
                ' For each row, the account name in cell 1 is the key for every SUM query below,
                ' so rows whose names differ in any character from the transaction tables get no
                ' amounts.
                For i = 0 To DataGridView1.Rows.Count - 1
                    crop = 0 : dropo = 0
                    ' Employees have no opening balance row, so crop and dropo stay zero for them.
                    If cmbgroupname.Text <> "EMPLOY" Then
                        cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                        ' Concatenating with an empty string turns a Nothing cell value into an
                        ' empty string, so the parameter always receives a string.
                        cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                        reader = cmd.ExecuteReader
                        reader.Read()
                        ' crop takes the opening debit and dropo the opening credit; if the
                        ' opening debit is null both are zero, even when an opening credit exists.
                        If IsDBNull(reader(0)) Then
                            crop = 0 : dropo = 0
                        Else
                            crop = Val(reader(0))
                            dropo = If(IsDBNull(reader(1)), 0, Val(reader(1)))
                        End If
                        reader.Close()
                    End If
                    ' Val returns a Double, and storing it in these Integer variables rounds each
                    ' sum to a whole number, so 120.6 becomes 121.
                    Dim dramtos, cramtos, cramt8, dramt8, cramt9, dramt9, dramt10, cramt11, dramt11 As Integer
                    Dim cramt12, cramt13, dramt12, cramt14 As Integer
                    Dim cramt15, cramt16, dramt16, cramt17, cramt18 As Integer
                    Dim cramt20, dramt20, dramt21, dramt19, cramt19, cramt22 As Integer
                    dramtos = 0
                    cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    ' An aggregate query returns a single row even when no records match, so Read
                    ' succeeds and a null sum means the account has no entries in that table.
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramtos = Val(reader(0))
                    End If
                    reader.Close()
                    dramt20 = 0
                    cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt20 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt21 = 0
                    cmd = New OleDbCommand("select sum(totalamtmid) from salegreenvegdetails where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt21 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt19 = 0
                    cmd = New OleDbCommand("select sum(fareamt),sum(carringamt) from salegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    ' Fare and carrying amounts are summed separately; each null side counts as
                    ' zero, and the result is left at zero only when both are null.
                    If IsDBNull(reader(0)) And IsDBNull(reader(1)) Then
                    Else
                        dramt19 = Val(If(IsDBNull(reader(0)), 0, reader(0)) + If(IsDBNull(reader(1)), 0, reader(1)))
                    End If
                    reader.Close()
                    cramtos = 0 : cramt8 = 0 : cramt9 = 0
                    cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt8 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt18 = 0
                    cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt18 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt10 = 0
                    ' Amounts received against sales count on the credit side, while amounts
                    ' received against purchases (read further down) count on the debit side.
                    cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt10 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt11 = 0
                    cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt11 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt11 = 0 : cramt14 = 0 : cramt15 = 0 : cramt16 = 0
                    cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt16 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt12 = 0
                    cmd = New OleDbCommand("select sum(netamt) from purchasegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt12 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt17 = 0
                    cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt17 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt13 = 0 : cramt19 = 0 : cramt20 = 0
                    cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt20 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt9 = 0
                    ' dramt9 holds journal debits and dramt8 journal credits; both enter only the
                    ' supplier formula below.
                    cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt9 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt8 = 0
                    cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt8 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt12 = 0
                    cmd = New OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        cramt12 = Val(reader(0))
                    End If
                    reader.Close()
                    dramt16 = 0
                    cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        dramt16 = Val(reader(0))
                    End If
                    reader.Close()
                    cramt22 = 0
                    ' Supplier rows keep a credit balance in cell 5 and all other rows a debit
                    ' balance in cell 4. Supplier credits are opening credit, credit notes,
                    ' income, purchases, green-vegetable purchases, sale receipts and journal
                    ' credits; debits are opening debit, sales, expenses, debit notes, purchase
                    ' payments and journal debits. For example, opening credit 1000, purchases
                    ' 5000 and purchase payments 2000 give 6000 - 2000 = 4000 in cell 5.
                    If DataGridView1.Rows(i).Cells(2).Value = "SUPPLIER-SUNDRY CRE" Then
                        cramttotal = Val((dropo + Val(cramt8) + Val(cramt18) + Val(cramt14) + Val(cramt16) + dramt12 + Val(cramt13) + Val(cramt19) + Val(dramt10) + Val(cramt11) + dramt8))
                        dramttotal = Val((crop + Val(dramtos) + Val(cramt9) + Val(cramtos) + Val(cramt15) + Val(cramt20) + Val(cramt17) + cramt22 + dramt16 + dramt9))
                        DataGridView1.Rows(i).Cells(5).Value = Val(cramttotal) - Val(dramttotal)
                    Else
                        ' Non-supplier rows drop the journal figures and add green-vegetable sale
                        ' details, fare plus carrying and hospital vouchers to the debit side. For
                        ' example, opening debit 500, sales 2000, sale receipts 1500 and a credit
                        ' note of 100 give debits 2500, credits 1600 and 900 in cell 4.
                        cramttotal = Val((dropo + Val(cramt8) + Val(cramt18) + Val(cramt14) + Val(cramt16) + dramt12 + Val(cramt13) + Val(cramt19) + Val(dramt10) + Val(cramt11)))
                        dramttotal = Val((crop + Val(dramtos) + dramt21 + dramt19 + Val(cramt9) + Val(cramtos) + Val(cramt15) + Val(cramt20) + Val(cramt17) + cramt22 + dramt16 + cramt12))
                        DataGridView1.Rows(i).Cells(4).Value = Val(dramttotal) - Val(cramttotal)
                    End If

                Next
                ' Column totals are summed before the blank and total rows are appended, so the
                ' total row is not counted in itself; a negative balance in a row reduces its
                ' column's total.
                For k = 0 To DataGridView1.Rows.Count - 1
                    totdr = totdr + Val(DataGridView1.Rows(k).Cells(4).Value)
                    totc = totc + Val(DataGridView1.Rows(k).Cells(5).Value)
                Next
                DataGridView1.Rows.Add("")
                ' The totals row uses 0 as its id and dashes for the group and mobile columns;
                ' txtbal shows debit total minus credit total.
                DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))
                txtdr.Text = Val(totdr)
                txtcr.Text = Val(totc)
                txtbal.Text = Val(totdr - totc)
                ' Checking the box also raises CheckedChanged, which hides the id column the same
                ' way as the lines that follow.
                CheckBox1.Checked = True
                If CheckBox1.Checked Then
                    DataGridView1.Columns(0).Visible = False
                Else
                    DataGridView1.Columns(0).Visible = True
                End If
                ' The count covers every non-null account name in the table, regardless of which
                ' rows the grid shows, including employees.
                cmd = New OleDbCommand("select count(accname) from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    Label8.Text = "No Of Account :- " & reader(0)
                Loop
                reader.Close()

                DataGridView1.Select()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Hides the first (id) grid column while the box is checked and shows it otherwise.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            DataGridView1.Columns(0).Visible = False
        Else
            DataGridView1.Columns(0).Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Repaints every row on each click: rows with any selected cell in columns 0 to 5 turn gray
    ''' with white text, all others white with black text, so a multi-cell selection highlights
    ''' every row it touches.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

End Class
