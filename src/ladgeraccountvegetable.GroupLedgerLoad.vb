' Loads a ledger summary into DataGridView1 when Enter is pressed in the group combo box. It lists
' the accounts of that group, or the matching employees for EMPLOY, works out each row's balance
' from many transaction tables, then appends a total row and fills the debit, credit and balance
' boxes. Every query runs on the form-level connection cnt through the shared cmd and reader, and
' each reader is closed before the next command, so the steps must stay in sequence. Grid columns
' 0 to 5 hold id, name, group, mobile, debit and credit, and later steps read the name from column
' 1 and the group from column 2.
Imports System.Data.OleDb

Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only the Enter key does anything here. The whole load is rebuilt from scratch on each press,
    ''' so pressing Enter again with the same group gives a fresh listing rather than appended rows.
    ''' </summary>
    Private Sub cmbgroupname_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Refills ComboBox1 with the account names of the typed group, in name order. This
            ' part sits outside the Try, so a failing query here is not caught by the message box
            ' at the end.
            Me.ComboBox1.Items.Clear()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup=? order by accname asc", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Me.ComboBox1.Items.Add(reader.Item(0))
            Loop
            reader.Close()
            ' The employee search further down uses this label's text as a substring pattern.
            ' Whatever text ComboBox1 shows at this moment therefore decides which employees are
            ' listed.
            lblsearch.Text = ComboBox1.Text
            Try
                ' Clears the grid, the three text boxes and the form-level running totals. Without
                ' this, the totals loop below would add onto the previous load's sums.
                Me.DataGridView1.Rows.Clear()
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

                ' In EMPLOY mode the grid rows come from employname instead of accountnameentry.
                ' Column 2 then holds the employee's post rather than an account group.
                If Me.cmbgroupname.Text = "EMPLOY" Then
                    cmd = New OleDbCommand("select empolynameid,fullname,primerpost,mob1 from employname where fullname like ? order by fullname asc", cnt)
                    ' The % on both sides makes this a contains match. An empty label text matches
                    ' every employee name.
                    cmd.Parameters.AddWithValue("@fullname", "%" & lblsearch.Text & "%")
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                    Loop
                    reader.Close()
                Else
                    ' Both listing queries also filter on accgroup=?, so for any one typed group
                    ' at most one of them returns rows. The literal test only decides which of the
                    ' two queries does the listing. The two zeros fill the debit and credit
                    ' columns until the balance loop sets them.
                    cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where  accgroup='SUPPLIER-SUNDRY CRE' and accgroup=? order by accname asc", cnt)
                    cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read

                        Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                    Loop
                    reader.Close()

                    ' Lists every account of the typed group when that group is not the supplier
                    ' group. Rows keep the same six-column shape as the query above.
                    cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,0 from accountnameentry where  accgroup<>'SUPPLIER-SUNDRY CRE' and accgroup=? order by accname asc", cnt)
                    cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                    Loop
                    reader.Close()
                End If

                ' This writes each listed row's id into saleentrydetail by account name. It must
                ' run before the blank row and the "Total :" row are added, or those rows would be
                ' written too. Employee mode is skipped, since column 0 is the employee id there.
                If Not Me.cmbgroupname.Text = "EMPLOY" Then
                    ' Copies each listed row's id into saleentrydetail.accountcode, matching on
                    ' the name in column 1. Every saleentrydetail row with that account name is
                    ' overwritten.
                    For a = 0 To DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                        cmd.Parameters.AddWithValue("@accountcode", DataGridView1.Rows(a).Cells(0).Value)
                        cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(a).Cells(1).Value))
                        cmd.ExecuteNonQuery()
                    Next
                End If

                ' The balance loop runs once per listed row and aggregates by the name in column
                ' 1. That name is matched against different columns in different tables:
                ' accountname, the heading columns, entrytype and type.
                For g = 0 To DataGridView1.Rows.Count - 1

                    ' Every amount below is an Integer filled from Val, which returns a Double.
                    ' Assigning it therefore rounds to the nearest whole number, with halves going
                    ' to even, so 12.5 becomes 12 and 13.5 becomes 14.
                    Dim debitamt As Integer = 0
                    Dim creditamt As Integer = 0
                    If Not Me.cmbgroupname.Text = "EMPLOY" Then

                        ' Reads the account's opening debit and credit. Read() is not checked, so
                        ' a name with no accountnameentry row makes Item throw, and the Catch ends
                        ' the whole load with a message.
                        cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                        cmd.Parameters.AddWithValue("@accname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                        reader = cmd.ExecuteReader
                        reader.Read()
                        ' oppcr is read whenever oppdr is present, and a null oppcr counts as 0.
                        If IsDBNull(reader.Item(0)) Then
                        Else
                            debitamt = Val(reader.Item(0))
                            If Not IsDBNull(reader.Item(1)) Then creditamt = Val(reader.Item(1))
                        End If
                        reader.Close()

                    End If
                    Dim saletotalamt As Integer = 0
                    ' SUM over no matching rows returns one row holding DBNull. That is why each
                    ' aggregate below calls Read() without a check and treats a null as 0.
                    cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        saletotalamt = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim accamt As Integer = 0
                    ' Green-vegetable sale detail totals for this account go on the debit side in
                    ' the general branch only.
                    cmd = New OleDbCommand("select sum(totalamtmid) from salegreenvegdetails where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        accamt = Val(reader.Item(0))
                    End If
                    reader.Close()


                    Dim carringamt As Integer = 0
                    ' Fare and carrying sums are added together and go on the debit side. Only the
                    ' fare sum is tested for null before the two are added.
                    cmd = New OleDbCommand("select sum(fareamt),sum(carringamt) from salegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        carringamt = Val(reader.Item(0) + reader.Item(1))
                    End If
                    reader.Close()
                    Dim saleaccamt2 As Integer = 0
                    ' This and the next three queries treat the row's name as a heading: fare
                    ' heading, expense head, labour head and carrying heading. Their sums go on
                    ' the credit side in the general branch only.
                    cmd = New OleDbCommand("select sum(fareamt) from salegreenveg where fareheadingname=?", cnt)
                    cmd.Parameters.AddWithValue("@fareheadingname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        saleaccamt2 = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim saleaccamt3 As Integer = 0
                    cmd = New OleDbCommand("select sum(charge) from salegreenvegdetails where gexphead=?", cnt)
                    cmd.Parameters.AddWithValue("@gexphead", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        saleaccamt3 = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim grosssalediffamt As Integer = 0
                    cmd = New OleDbCommand("select sum(labouramt) from salegreenvegdetails where labourhead=?", cnt)
                    cmd.Parameters.AddWithValue("@labourhead", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        grosssalediffamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim saleaccamt1 As Integer = 0
                    cmd = New OleDbCommand("select sum(carringamt) from salegreenveg where carringheadingname=?", cnt)
                    cmd.Parameters.AddWithValue("@carringheadingname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        saleaccamt1 = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim saleaccamt As Integer = 0
                    ' Here the account name is matched against salegreenveg.entrytype. The result
                    ' goes on the debit side in both branches.
                    cmd = New OleDbCommand("select sum(totalnetamt) from salegreenveg where entrytype=?", cnt)
                    cmd.Parameters.AddWithValue("@entrytype", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        saleaccamt = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim creditnoteamt As Integer = 0
                    Dim journalamt2 As Integer = 0
                    Dim journalamt As Integer = 0
                    ' Credit-note totals are stored in journalamt. They are added on the credit
                    ' side in both branches.
                    cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        journalamt = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim incomeamt As Integer = 0
                    ' Income booked against this account counts as credit in both branches. The
                    ' next query, which matches income by type, is added only in the general
                    ' branch.
                    cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        incomeamt = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim incomeamt2 As Integer = 0
                    cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where type=?", cnt)
                    cmd.Parameters.AddWithValue("@type", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        incomeamt2 = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim voucheramt As Integer = 0
                    ' Received amounts on sale entries are stored in voucheramt and counted as
                    ' credit.
                    cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        voucheramt = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim purchasetotalamt As Integer = 0
                    Dim purchasecrtotal As Integer = 0
                    Dim purchasedrtotal As Integer = 0
                    Dim purchaseamt As Integer = 0
                    ' Purchase net amounts from purchaseentry and purchasegreenveg go on the
                    ' credit side. The purgreenveg total, matched by entrytype, is also counted as
                    ' credit in both branches.
                    cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        purchaseamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim purchasegreenamt As Integer = 0
                    cmd = New OleDbCommand("select sum(netamt) from purchasegreenveg where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        purchasegreenamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim purgreenveg As Integer = 0
                    cmd = New OleDbCommand("select sum(totalnetamt) from purgreenveg where entrytype=?", cnt)
                    cmd.Parameters.AddWithValue("@entrytype", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        purgreenveg = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim debitnoteamt As Integer = 0
                    ' Debit-note totals go on the debit side in both branches.
                    cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        debitnoteamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim voucheramt2 As Integer = 0
                    Dim incomeexpense2 As Integer = 0
                    Dim incomeexpenseamt As Integer = 0
                    ' Expenses booked against the account are debit in both branches. Expenses
                    ' matched by type are debit only in the general branch.
                    cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        incomeexpenseamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim incomeexpense As Integer = 0
                    cmd = New OleDbCommand("select sum(expamt) from incomeexp where type=?", cnt)
                    cmd.Parameters.AddWithValue("@type", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        incomeexpense = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim hospitalvoucheramt As Integer = 0
                    ' Hospital voucher expenses are added to the debit side in the general branch
                    ' only.
                    cmd = New OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        hospitalvoucheramt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim purchasereturnamt As Integer = 0
                    ' Received amounts on purchase entries are stored in purchasereturnamt and
                    ' counted as debit in both branches.
                    cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        purchasereturnamt = Val(reader.Item(0))
                    End If
                    reader.Close()
                    Dim voucheramt3 As Integer = 0
                    Dim journalamt3 As Integer = 0
                    ' Journal debit and credit sums are added to dramttotal and cramttotal in the
                    ' general branch only.
                    cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        journalamt3 = Val(reader.Item(0))
                    End If
                    reader.Close()

                    Dim journalamt4 As Integer = 0
                    cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@accountname", Convert.ToString(Me.DataGridView1.Rows(g).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) Then
                    Else
                        journalamt4 = Val(reader.Item(0))
                    End If
                    reader.Close()

                    ' Rows whose column 2 is COMPANY-SUNDRY CRE or PURCHASE get credit minus debit
                    ' written into column 5. All other rows, including employee rows, get debit
                    ' minus credit written into column 4. For example, with creditamt 100,
                    ' purchaseamt 500 and voucheramt 50, the credit total is 650. With
                    ' saletotalamt 200 and debitnoteamt 30, the debit total is 230. Column 5 then
                    ' gets 420.
                    If Me.DataGridView1.Rows(g).Cells(2).Value = "COMPANY-SUNDRY CRE" Or Me.DataGridView1.Rows(g).Cells(2).Value = "PURCHASE" Then
                        cramttotal = Val(creditamt + Val(journalamt) + Val(incomeamt) + Val(purchasecrtotal) + Val(purchaseamt) + purchasegreenamt + Val(voucheramt2) + Val(incomeexpense2) + Val(voucheramt) + Val(purchasetotalamt) + purgreenveg)
                        dramttotal = Val(debitamt + Val(saletotalamt) + Val(journalamt2) + Val(creditnoteamt) + Val(purchasedrtotal) + Val(incomeexpenseamt) + Val(debitnoteamt) + voucheramt3 + purchasereturnamt + saleaccamt)
                        Me.DataGridView1.Rows(g).Cells(5).Value = Val(cramttotal) - Val(dramttotal)
                    Else
                        ' The general branch adds the heading- and type-matched sums that the
                        ' creditor branch leaves out. These are income by type, journal credits
                        ' and the fare, carrying, charge and labour heading totals.
                        cramttotal = Val(creditamt + Val(journalamt) + Val(incomeamt) + incomeamt2 + Val(purchasecrtotal) + Val(purchaseamt) + purchasegreenamt + Val(voucheramt2) + Val(incomeexpense2) + Val(voucheramt) + Val(purchasetotalamt) + journalamt4 + saleaccamt2 + saleaccamt1 + saleaccamt3 + grosssalediffamt + purgreenveg)
                        dramttotal = Val(debitamt + Val(saletotalamt) + accamt + carringamt + Val(journalamt2) + Val(creditnoteamt) + Val(purchasedrtotal) + Val(incomeexpenseamt) + incomeexpense + Val(debitnoteamt) + voucheramt3 + purchasereturnamt + hospitalvoucheramt + journalamt3 + saleaccamt)
                        ' The result can be negative, and it stays in the debit column either way.
                        ' The totals loop below then adds it as is.
                        Me.DataGridView1.Rows(g).Cells(4).Value = Val(dramttotal) - Val(cramttotal)
                    End If
                Next
                ' Adds up columns 4 and 5 across all listed rows. This runs before the blank row
                ' and the total row are appended, so neither is counted.
                For t = 0 To DataGridView1.Rows.Count - 1
                    totdr = totdr + Val(Me.DataGridView1.Rows(t).Cells(4).Value)
                    totc = totc + Val(Me.DataGridView1.Rows(t).Cells(5).Value)
                Next
                ' A blank separator row comes first. The total row follows with 0 as its id and
                ' dashes for group and mobile.
                Me.DataGridView1.Rows.Add("")
                Me.DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))
                ' The same totals are copied into the text boxes.
                txtdr.Text = Val(totdr)
                txtcr.Text = Val(totc)
                ' The balance box shows total debit minus total credit.
                txtbal.Text = Val(totdr - totc)
                ' The box is checked here, so the id column ends up hidden after every load.
                CheckBox1.Checked = True
                If CheckBox1.Checked = True Then
                    Me.DataGridView1.Columns(0).Visible = False
                Else
                    Me.DataGridView1.Columns(0).Visible = True
                End If
                ' Counts every row in accountnameentry, not just the selected group. The loop sets
                ' the label once from the single count row.
                cmd = New OleDbCommand("select count(accname) from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    Label8.Text = "No Of Account :- " & reader.Item(0)
                Loop
                reader.Close()
                ' Moves focus to the grid so it can be read with the keyboard straight after
                ' Enter.
                Me.DataGridView1.Select()
            Catch ex As Exception
                ' Any failing query inside the Try shows its message here. Rows already added stay
                ' in the grid, and the text boxes keep whatever was last written.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
