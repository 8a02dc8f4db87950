' Filters the ledger account list as the user types into the grid. The typed text is kept in
' lblsearch, and DataGridView1 is reloaded from the OleDb connection cnt on every accepted key. It
' lists employees or accounts whose names match. When Label9 holds "N" it also works out each
' account's debit or credit balance by summing sale, purchase, vegetable, note, voucher,
' income/expense and journal tables. One cmd and one reader are reused for every query, so each
' reader is closed before the next command runs. Grand totals go to a footer row and to the txtdr,
' txtcr and txtbal boxes.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Control characters other than Backspace and Enter leave the search text and the grid
        ' unchanged.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Windows.Forms.Keys.Back AndAlso Asc(e.KeyChar) <> Windows.Forms.Keys.Enter Then
            Exit Sub
        End If
        ' Backspace drops the last character of the search text and does nothing when the text is
        ' already empty. Enter falls through without changing the text, so it only re-runs the
        ' search. Any other printable key is appended.
        If Asc(e.KeyChar) = Windows.Forms.Keys.Back Then
            If lblsearch.Text <> "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        ElseIf Asc(e.KeyChar) <> Windows.Forms.Keys.Enter Then
            lblsearch.Text = lblsearch.Text & e.KeyChar
        End If

        Dim aa As Integer
        Dim tvr As Integer

        Try
            ' Every accepted key rebuilds the grid from scratch. The rows, the three total boxes
            ' and the running totals declared outside this method are reset first; without this,
            ' totdr and totc would keep growing from one keystroke to the next.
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
            ' With "EMPLOY" chosen in cmbgroupname, the list comes from employname as id, name,
            ' post and mobile. Any other choice lists accounts from accountnameentry.
            If cmbgroupname.Text = "EMPLOY" Then
                cmd = New OleDbCommand("select empolynameid,fullname,primerpost,mob1 from employname where fullname like ? order by fullname asc", cnt)
                ' The search text is wrapped in % on both sides, so it matches anywhere in the
                ' name, and an empty search lists every row. Because it is passed as a parameter,
                ' quotes in the typed text do not break the SQL.
                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                End While
                reader.Close()
            Else
                ' Two queries put accounts in the 'SUPPLIER-SUNDRY CRE' group first and all other
                ' groups after them, each block sorted by name. The literal 0,0 columns seed the
                ' debit and credit balance cells 4 and 5.
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where  accgroup='SUPPLIER-SUNDRY CRE' and accname like ? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()

                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where  accgroup<>'SUPPLIER-SUNDRY CRE' and accname like ? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()
            End If


            ' When Label9 is not "N", only the matching names are listed. The total boxes keep the
            ' zeros set above and no balances are computed.
            If Label9.Text = "N" Then
                ' This writes to the database on every keystroke. Each listed row's column 0
                ' becomes accountcode for sale detail rows with that account name. Employee
                ' mode is skipped, since column 0 is the employee id there.
                If cmbgroupname.Text <> "EMPLOY" Then
                    For tvr = 0 To DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(tvr).Cells(0).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(tvr).Cells(1).Value)
                        cmd.ExecuteNonQuery()
                    Next
                End If


                ' For each listed row, the name in column 1 is the key for a series of aggregate
                ' queries. Some queries match it as the party of an entry. Others match it as a
                ' heading the entry is charged to, such as fare, carrying, expense, labour,
                ' discount, entry type or income/expense type. A heading account therefore
                ' collects amounts posted under it on other parties' bills.
                For aa = 0 To DataGridView1.Rows.Count - 1

                    ' Opening debit and credit come from the account master. Employee rows keep
                    ' both at 0 because that lookup is skipped for them.
                    Dim iopdr As Integer = 0, ioppcr As Integer = 0
                    If cmbgroupname.Text <> "EMPLOY" Then
                        cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                        reader = cmd.ExecuteReader
                        reader.Read()
                        ' oppcr is read whenever oppdr is present, and a null oppcr counts as 0.
                        If IsDBNull(reader(0)) Then
                        Else
                            iopdr = Val(reader(0))
                            If Not IsDBNull(reader(1)) Then ioppcr = Val(reader(1))
                        End If
                        reader.Close()
                    End If

                    'saleentry
                    Dim apass As Integer = 0
                    ' A SUM with no matching entries returns DBNull, and the IsDBNull check turns
                    ' that into 0. Val converts a real sum, and assigning it to an Integer rounds
                    ' any fraction, so every balance is a whole number.
                    cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenvegdetails
                    Dim apass1 As Integer = 0
                    ' Vegetable sale detail totals billed to this account add to the debit only
                    ' for groups outside "COMPANY-SUNDRY CRE" and "PURCHASE".
                    cmd = New OleDbCommand("select sum(totalamtmid) from salegreenvegdetails where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass1 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenveg
                    Dim ttgrossamt As Integer = 0
                    cmd = New OleDbCommand("select sum(fareamt),sum(carringamt) from salegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ' Fare and carrying billed to this account are added into one debit
                        ' figure. Carrying is included only when the fare sum itself is not null.
                        ttgrossamt = Val(reader(0)) + If(IsDBNull(reader(1)), 0, Val(reader(1)))
                    End If
                    reader.Close()

                    Dim ttgrossamt11 As Integer = 0
                    ' Here the name is matched against fareheadingname, so a fare heading account
                    ' is credited with fares charged on every bill that names it.
                    cmd = New OleDbCommand("select sum(fareamt) from salegreenveg where fareheadingname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt11 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenvegdetails
                    Dim ttgrossamt22 As Integer = 0
                    ' General expense, labour and carrying heading sums, matched on gexphead,
                    ' labourhead and carringheadingname, are credited to the heading account in
                    ' the non-supplier formula.
                    cmd = New OleDbCommand("select sum(charge) from salegreenvegdetails where gexphead=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt22 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenvegdetails
                    Dim ttgrossamt3 As Integer = 0
                    cmd = New OleDbCommand("select sum(labouramt) from salegreenvegdetails where labourhead=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt3 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenvegdetails
                    Dim ttgrossamt5 As Integer = 0
                    ' Discount under this heading is the one heading sum that goes to the debit
                    ' side instead of the credit side.
                    cmd = New OleDbCommand("select sum(disamt) from salegreenvegdetails where disamthead=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt5 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenveg
                    Dim ttgrossamt1 As Integer = 0
                    cmd = New OleDbCommand("select sum(carringamt) from salegreenveg where carringheadingname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt1 = Val(reader(0))
                    End If
                    reader.Close()

                    'salegreenveg
                    Dim ttgrossamt4 As Integer = 0
                    ' The salegreenveg total matched on entrytype is debited in both formulas.
                    cmd = New OleDbCommand("select sum(totalnetamt) from salegreenveg where entrytype=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        ttgrossamt4 = Val(reader(0))
                    End If
                    reader.Close()

                    Dim apassdrcr As Integer = 0
                    Dim apass5 As Integer = 0
                    Dim apass6 As Integer = 0
                    'creditnoteentry
                    cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass6 = Val(reader(0))
                    End If
                    reader.Close()


                    'incomeexp
                    Dim apass12 As Integer = 0
                    ' Income booked against the account is credited in both formulas. Income
                    ' matched on type is credited only for groups other than "COMPANY-SUNDRY CRE"
                    ' and "PURCHASE".
                    cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass12 = Val(reader(0))
                    End If
                    reader.Close()

                    'incomeexp
                    Dim apass1234 As Integer = 0
                    cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where type=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass1234 = Val(reader(0))
                    End If
                    reader.Close()

                    'saleentry
                    Dim apass8 As Integer = 0
                    ' Amounts received on sale entries are credited to the account in both
                    ' formulas.
                    cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass8 = Val(reader(0))
                    End If
                    reader.Close()

                    Dim apass2 As Integer = 0
                    Dim apass3 As Integer = 0
                    Dim apass4 As Integer = 0
                    Dim apass9 As Integer = 0
                    'purchaseentry
                    cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass9 = Val(reader(0))
                    End If
                    reader.Close()

                    'purchasegreenveg
                    Dim apass10 As Integer = 0
                    cmd = New OleDbCommand("select sum(netamt) from purchasegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass10 = Val(reader(0))
                    End If
                    reader.Close()

                    'purgreenveg
                    Dim apass11 As Integer = 0
                    cmd = New OleDbCommand("select sum(totalnetamt) from purgreenveg where entrytype=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass11 = Val(reader(0))
                    End If
                    reader.Close()

                    'debitnoteentry
                    Dim apass21 As Integer = 0
                    ' Debit note totals are debited in both formulas.
                    cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass21 = Val(reader(0))
                    End If
                    reader.Close()

                    Dim apass13 As Integer = 0
                    Dim apass7 As Integer = 0

                    Dim apass14 As Integer = 0
                    'incomeexp
                    cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass14 = Val(reader(0))
                    End If
                    reader.Close()

                    Dim apass15 As Integer = 0
                    'incomeexp
                    cmd = New OleDbCommand("select sum(expamt) from incomeexp where type=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass15 = Val(reader(0))
                    End If
                    reader.Close()

                    'voucherhospital
                    Dim apass16 As Integer = 0
                    cmd = New OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass16 = Val(reader(0))
                    End If
                    reader.Close()

                    'purchaseentry
                    Dim apass17 As Integer = 0
                    ' Amounts received on purchase entries are debited in both formulas.
                    cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass17 = Val(reader(0))
                    End If
                    reader.Close()
                    Dim apass18 As Integer = 0
                    Dim apass19 As Integer = 0
                    'journalentry
                    cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass19 = Val(reader(0))
                    End If
                    reader.Close()
                    Dim apass20 As Integer = 0
                    cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(aa).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        apass20 = Val(reader(0))
                    End If
                    reader.Close()
                    ' Accounts in "COMPANY-SUNDRY CRE" or "PURCHASE" show credit minus debit in
                    ' column 5 and leave out the heading, type, voucher and journal sums. For
                    ' example, opening credit 100 plus purchases 500 against sales 200 gives 600 −
                    ' 200 = 400 in column 5. A negative result stays in the same column.
                    If DataGridView1.Rows(aa).Cells(2).Value = "COMPANY-SUNDRY CRE" Or DataGridView1.Rows(aa).Cells(2).Value = "PURCHASE" Then
                        cramttotal = Val(ioppcr + Val(apass6) + Val(apass12) + Val(apass3) + Val(apass9) + apass10 + Val(apass13) + Val(apass7) + Val(apass8) + Val(apass2) + apass11)
                        dramttotal = Val(iopdr + Val(apass) + Val(apass5) + Val(apassdrcr) + Val(apass4) + Val(apass14) + Val(apass21) + apass18 + apass17 + ttgrossamt4)

                        DataGridView1.Rows(aa).Cells(5).Value = Val(cramttotal) - Val(dramttotal)
                    Else
                        ' Every other group shows debit minus credit in column 4. For example,
                        ' opening debit 0 with sales 1000 and sale receipts 700 gives 1000 − 700 =
                        ' 300 in column 4.
                        cramttotal = Val(ioppcr + Val(apass6) + Val(apass12) + apass1234 + Val(apass3) + Val(apass9) + apass10 + Val(apass13) + Val(apass7) + Val(apass8) + Val(apass2) + apass20 + ttgrossamt11 + ttgrossamt1 + ttgrossamt22 + ttgrossamt3 + apass11)
                        dramttotal = Val(iopdr + Val(apass) + apass1 + ttgrossamt + Val(apass5) + Val(apassdrcr) + Val(apass4) + Val(apass14) + apass15 + Val(apass21) + apass18 + apass17 + apass16 + apass19 + ttgrossamt4 + ttgrossamt5)

                        DataGridView1.Rows(aa).Cells(4).Value = Val(dramttotal) - Val(cramttotal)
                    End If
                Next

                ' Column 4 is summed into totdr and column 5 into totc across the data rows. This
                ' happens before the spacer and total rows are appended, so the footer is not
                ' counted in its own totals.
                For tvr = 0 To DataGridView1.Rows.Count - 1
                    totdr = totdr + Val(DataGridView1.Rows(tvr).Cells(4).Value)
                    totc = totc + Val(DataGridView1.Rows(tvr).Cells(5).Value)
                Next
                ' A blank spacer row comes first, then the total row with id 0 and "-" in the
                ' group and mobile columns.
                DataGridView1.Rows.Add("")
                DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))
                txtdr.Text = Val(totdr)
                txtcr.Text = Val(totc)
                ' The balance box shows total debit minus total credit.
                txtbal.Text = Val(totdr - totc)
                ' Checking CheckBox1 here means the id column, column 0, is hidden each time the
                ' balances are built.
                CheckBox1.Checked = True
                If CheckBox1.Checked = True Then DataGridView1.Columns(0).Visible = False Else DataGridView1.Columns(0).Visible = True


                ' This counts every account in accountnameentry, not only the rows that match the
                ' search.
                cmd = New OleDbCommand("select count(accname) from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Label8.Text = "No Of Account :- " & reader(0)
                End While
                reader.Close()


                ' Focus goes back to the grid so the next key press continues the search.
                DataGridView1.Select()
            End If
        Catch ex As Exception
            ' Any database or conversion error is shown in a message box. The grid keeps whatever
            ' rows were added before the error.
            MsgBox(ex.Message)
        Finally
            ' A reader still open after a failing query is closed here, so the shared reader is
            ' not left open when the next keystroke runs a new command.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

End Class
