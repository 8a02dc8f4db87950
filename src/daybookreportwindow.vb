' Builds a day book report: the user picks a date range, a report type and, for "ALL", a set of
' checked accounts, and Button1 fills the grid on the daybook form. Receipts, vouchers, journals,
' purchases and sales come from several tables into one grid, with a debit column and a credit
' column. cashsalereport and cashsaleopening then total cash-in-hand sales for the range and for
' the period before it. Totals, balance and closing cash are computed from the grid and from those
' two text boxes. Every query reuses cmd and reader on cnt, so each reader must be closed before
' the next ExecuteReader.
Imports System.Data.OleDb
Public Class daybookreportwindow
    ''' <summary>
    ''' Scratch totals: the first three hold the cash-sale sums for the chosen range, and the opp
    ''' ones hold the sums for the opening period; both sets are reset at the start of the sub that
    ''' fills them.
    ''' </summary>
    Dim poson, popon, cashsalewho, cashsaleveg, cashsaleretail, oppcashsalewho, oppcashsaleveg, oppcashsaleretail As Decimal
    ''' <summary>
    ''' Escape anywhere on the form (where the focused control passes it on) re-enables homepage
    ''' before closing, because Load disabled it.
    ''' </summary>
    Private Sub daybookreportwindow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            homepage.Enabled = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Disables homepage so the report window acts as the only active screen until it is closed by
    ''' Escape or Button2.
    ''' </summary>
    Private Sub daybookreportwindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        homepage.Enabled = False
        ' Set before the lists are filled, so the branch below always takes its "ALL" path on
        ' first load and every account starts checked.
        Me.ComboBox1.Text = "ALL"

        Try
            cmd = New OleDbCommand("select * from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column ordinal 2 of accountnameentry supplies the account names; these names are
                ' what Button1 quotes into its IN lists.
                Me.chkinfomastername.Items.Add(reader(2))
            End While
            reader.Close()

            ' cmbarea is filled from distinct login usernames; nothing on this form reads its
            ' selection back.
            cmd = New OleDbCommand("select distinct username from login", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.cmbarea.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            ' A load failure only shows the message; the form still opens, with whatever items
            ' were read before the error.
            MsgBox(ex.Message)
        End Try

        If ComboBox1.Text = "ALL" Then
            For i As Integer = 0 To chkinfomastername.Items.Count - 1
                chkinfomastername.SetItemChecked(i, True)
            Next
        Else
            For i As Integer = 0 To chkinfomastername.Items.Count - 1
                chkinfomastername.SetItemChecked(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs one report. It resets the daybook form, adds rows for the chosen ComboBox1 mode, fills
    ''' cash-sale totals through the two helper subs, and then derives dates, totals, balance and
    ''' closing cash from the finished grid. Any exception from a query or parse lands in the single
    ''' Catch, so the daybook form is not shown for that run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        daybook.DataGridView1.Show()
        daybook.txtdramt.Show()
        daybook.txtcramt.Show()
        ' The heading uses each picker's display text, while the queries below use Value formatted
        ' as MM-dd-yyyy.
        daybook.Label3.Text = DateTimePicker1.Text + " TO " + DateTimePicker2.Text

        Dim var As String
        Dim c As CheckState
        Try
            ' Clearing rows and zeroing the totals first matters because the summing loop at the
            ' end adds onto txtdramt and txtcramt as text.
            daybook.DataGridView1.Rows.Clear()
            daybook.txtdramt.Text = "0.00"
            daybook.txtcramt.Text = "0.00"
            daybook.Label11.Text = "No Of Sale:"
            daybook.Label12.Text = "No Of Pur:"

            daybook.txtbalance.Text = 0

            ' In "ALL" mode, rows are limited to the checked accounts. Each other mode ignores the
            ' checklist and queries by entry type alone.
            If ComboBox1.Text = "ALL" Then
                var = ""
                ' Builds a quoted, comma-separated list for SQL IN, doubling any embedded
                ' apostrophe. Example: checked "RAM" and "SHYAM'S" give 'RAM','SHYAM''S'. If
                ' nothing is checked, var stays empty, the SQL becomes "in()", and the Catch shows
                ' the error.
                For i As Integer = 0 To chkinfomastername.Items.Count - 1
                    c = chkinfomastername.GetItemChecked(i)
                    ' GetItemChecked returns a Boolean stored into a CheckState variable; the
                    ' two-way test lets a checked item pass under either comparison.
                    If c = CheckState.Checked Or c = True Then
                        If var = "" Then
                            var = "'" & Replace(chkinfomastername.Items(i).ToString, "'", "''") & "'"
                        Else
                            var = var + "," + "'" & Replace(chkinfomastername.Items(i).ToString, "'", "''") & "'"
                        End If
                    End If
                Next
                ' Grid columns are date, name, type, bill number, debit (cell 4), credit (cell 5),
                ' remarks and a trailing 0. Receipts by account put incomeamt in the credit
                ' column.
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,0,incomeamt,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ") and entrytype='RECEIPT'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                If chkwithdetails.Checked = True Then
                    ' With details, the same receipts are also listed by the type column, with
                    ' incomeamt on the debit side, so the contra entry appears beside the account
                    ' entry.
                    cmd = New OleDbCommand("select dateentry,type,entrytype,billno,incomeamt,0,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and type in(" + var + ") and entrytype='RECEIPT'", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    End While
                    reader.Close()
                End If


                ' Vouchers by account go to the debit column; the detail query below puts expamt
                ' on the credit side for the type column.
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,expamt,0,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")  and entrytype='VOUCHER'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                If chkwithdetails.Checked = True Then
                    cmd = New OleDbCommand("select dateentry,type,entrytype,billno,0,expamt,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and type in(" + var + ")  and entrytype='VOUCHER'", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    End While
                    reader.Close()
                End If

                ' Journal rows carry their own dramt and cramt, so both columns come straight from
                ' the table. They are read twice: once matched on accountname and once on type.
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,dramt,cramt,remarks,0 from journalentry where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                cmd = New OleDbCommand("select dateentry,type,entrytype,billno,dramt,cramt,remarks,0 from journalentry where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and type in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()


                ' Purchases go to the credit column (cell 5) and sales to the debit column (cell
                ' 4); these rows fill only six cells.
                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from purchaseentry  where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, reader(4))
                    ' The count label shows the grid's total row count at that moment, which
                    ' includes rows added by every earlier query, not just this table.
                    daybook.Label12.Text = "No Of Pur :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentry where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()
                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentrywho where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                ' Second pass over the same table: rows with a received amount are added again as
                ' credits, with "Rec Adj: " prefixed to the entry type to tell them apart from the
                ' sale row.
                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,0,receiveamt from saleentrywho where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ") and receiveamt>0", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), "Rec Adj: " & reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()


                ' This query has no accountname filter, so every row in the date range is added
                ' whatever is checked, unlike the receipt query on the same table below.
                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentrywhoest where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,0,receiveamt from saleentrywhoest where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ") and receiveamt>0", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), "Rec Adj: " & reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentryflex where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and accountname in(" + var + ")", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()
            End If

            cashsalereport()
            cashsaleopening()

            ' RECEIPT_DETAIL lists Cr-side receipt rows as credits and, with details, the Dr-side
            ' rows by type as debits.
            If ComboBox1.Text = "RECEIPT_DETAIL" Then
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,0,incomeamt,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='RECEIPT' and drcrname='Cr'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                If chkwithdetails.Checked = True Then
                    cmd = New OleDbCommand("select dateentry,type,entrytype,billno,incomeamt,0,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='RECEIPT' and drcrname='Dr'", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    End While
                    reader.Close()
                End If
            End If

            ' RECEIPT_SHORT is the first part of RECEIPT_DETAIL alone.
            If ComboBox1.Text = "RECEIPT_SHORT" Then
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,0,incomeamt,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='RECEIPT' and drcrname='Cr'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()
            End If

            ' VOUCHER_SHORT and VOUCHER_DETAIL both list Dr-side vouchers as debits; only the
            ' detail mode adds Cr-side rows by type as credits when chkwithdetails is ticked.
            If ComboBox1.Text = "VOUCHER_SHORT" Then
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,expamt,0,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='VOUCHER' and drcrname='Dr'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()
            End If

            If ComboBox1.Text = "VOUCHER_DETAIL" Then
                cmd = New OleDbCommand("select dateentry,accountname,entrytype,billno,expamt,0,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='VOUCHER' and drcrname='Dr'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                If chkwithdetails.Checked = True Then
                    cmd = New OleDbCommand("select dateentry,type,entrytype,billno,0,expamt,remarks,0 from incomeexp where dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and entrytype='VOUCHER' and drcrname='Cr'", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    End While
                    reader.Close()
                End If
            End If

            ' SALE mode reads every sale table in the range with no account filter, adding each
            ' net amount as a debit.
            If ComboBox1.Text = "SALE" Then
                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentry where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentryest where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentrywho where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentrywhoest where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,accountname,entrytype,entryno,netamt from saleentryflex where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                ' Green-vegetable sales use entrydate and totalnetamt rather than invdate and
                ' netamt.
                cmd = New OleDbCommand("select entrydate,accountname,entrytype,entryno,totalnetamt from salegreenveg where entrydate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
                    daybook.Label11.Text = "No Of Sale :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                ' POS bills are optional. They get the literal type "POS" and are not counted in
                ' the sale label.
                If CheckBox1pos.Checked = True Then
                    cmd = New OleDbCommand("select saledate,partyname,invno,salebillamt from saleposdetails where saledate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), "POS", reader(2), reader(3), 0)
                    End While
                    reader.Close()
                End If
            End If

            If ComboBox1.Text = "PUR" Then
                ' Uses SELECT * with column ordinals: 1 date, 3 name, 26 type, 0 bill number, 18
                ' amount into the credit column. These indexes depend on the table's column order.
                cmd = New OleDbCommand("select * from purchaseentry where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    daybook.DataGridView1.Rows.Add(reader(1), reader(3), reader(26), reader(0), 0, reader(18))
                    daybook.Label12.Text = "No Of Pur :" & daybook.DataGridView1.Rows.Count
                End While
                reader.Close()

                If CheckBox1pop.Checked = True Then
                    ' Optional POP rows are labelled "POP", with the serial number as the bill
                    ' number.
                    cmd = New OleDbCommand("select popdate,accname,serialno,netamt from purpopshort  where popdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        daybook.DataGridView1.Rows.Add(reader(0), reader(1), "POP", reader(2), reader(3), 0)
                    End While
                    reader.Close()
                End If

                cmd = New OleDbCommand("select * from purchaseentryestimate where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The estimate table is read with the same ordinals as purchaseentry except
                    ' the bill number, which comes from ordinal 2.
                    daybook.DataGridView1.Rows.Add(reader(1), reader(3), reader(26), reader(2), 0, reader(18))
                End While
                reader.Close()
            End If

            ' Every cell in column 0 is re-parsed into a Date so the MM-dd-yyyy format applies.
            ' Date.Parse follows the current culture, and an unparsable value raises into the
            ' Catch.
            daybook.DataGridView1.Columns(0).DefaultCellStyle.Format = "MM-dd-yyyy"
            For i As Integer = 0 To daybook.DataGridView1.Rows.Count - 1
                var = daybook.DataGridView1.Rows(i).Cells(0).Value
                Dim d As Date = Date.Parse(var)
                daybook.DataGridView1.Rows(i).Cells(0).Value = d
            Next

            For i As Integer = 0 To daybook.DataGridView1.Rows.Count - 1
                ' Sums through late-bound +: the text is converted to a number and the cell is
                ' added. Example: "0.00" plus 150 gives 150, then plus 250 gives 400, stored back
                ' as text.
                daybook.txtcramt.Text += daybook.DataGridView1.Rows(i).Cells(5).Value
                daybook.txtdramt.Text += daybook.DataGridView1.Rows(i).Cells(4).Value
            Next

            ' Balance is credits minus debits. Example: credit 400 and debit 150 give 250.
            daybook.txtbalance.Text = Val(daybook.txtcramt.Text) - Val(daybook.txtdramt.Text)

            ' Closing cash = opening cash + credits + cash sales − debits. Example: 1000 + 400 +
            ' 300 − 150 = 1550.
            daybook.txttotalcash.Text = Val(daybook.txtopeningcash.Text) + Val(daybook.txtcramt.Text) + Val(daybook.txttotalsalecash.Text) - Val(daybook.txtdramt.Text)

            daybook.Label5.Text = "Day Book . . . ." + ComboBox1.Text
            daybook.DataGridView1.Select()
            ' Making daybook an owned form ties it to this window, so closing or minimizing this
            ' window does the same to it.
            Me.AddOwnedForm(daybook)
            daybook.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ' Opens the list as soon as the combo gets focus, so the report type can be picked by
        ' keyboard.
        Me.ComboBox1.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Keyboard chain: Enter moves forward to the POS checkbox, Escape steps back to the end-date
    ''' picker.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckBox1pos.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DateTimePicker2.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Only SINGLE_ACCOUNT unlocks the checklist, and it starts with every item unchecked. Any
    ''' other choice checks all items and locks the list.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "SINGLE_ACCOUNT" Then
            For i As Integer = 0 To chkinfomastername.Items.Count - 1
                chkinfomastername.SetItemChecked(i, False)
            Next
            chkinfomastername.Enabled = True

        Else
            For i As Integer = 0 To chkinfomastername.Items.Count - 1
                chkinfomastername.SetItemChecked(i, True)
            Next
            chkinfomastername.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Enter sends Tab to move to the next control in tab order; Escape here closes the form like
    ''' the form-level handler.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            homepage.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' Escape steps back to the start-date picker instead of closing.
    ''' </summary>
    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub CheckBox1pos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1pos.CheckedChanged
       
    End Sub

    ''' <summary>
    ''' Enter moves to the POP checkbox and Escape returns to the report-type combo, continuing the
    ''' forward and backward chain.
    ''' </summary>
    Private Sub CheckBox1pos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CheckBox1pos.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckBox1pop.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            ComboBox1.Select()
        Else
        End If
    End Sub

    Private Sub CheckBox1pop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1pop.CheckedChanged
     
    End Sub

    ''' <summary>
    ''' Enter moves on to CheckBox1, whose own Enter leads to Button1.
    ''' </summary>
    Private Sub CheckBox1pop_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CheckBox1pop.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckBox1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            CheckBox1pos.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Enter jumps straight to Button1; Escape goes back to the POP checkbox.
    ''' </summary>
    Private Sub chkinfomastername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkinfomastername.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            CheckBox1pop.Select()
        Else
        End If
    End Sub

    Private Sub chkinfomastername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinfomastername.SelectedIndexChanged
      
    End Sub

    ''' <summary>
    ''' Closing through the button also re-enables homepage, matching the Escape path.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        homepage.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape from the button returns focus to the account checklist.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Escape Then
            chkinfomastername.Select()
        Else
        End If
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
      
    End Sub

    Private Sub CheckBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CheckBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        Else
        End If
    End Sub

    Private Sub cmbarea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbarea.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Adds up net amounts of sales whose account belongs to the CASH-IN-HAND group over the
    ''' selected range, from three detail tables, and writes the total to txttotalsalecash. It opens
    ''' no Try of its own, so errors go to the caller's handler.
    ''' </summary>
    Public Sub cashsalereport()
        cashsaleretail = 0
        cashsaleveg = 0
        cashsalewho = 0



        ' The join keeps only detail rows whose accountname matches an account in the CASH-IN-HAND
        ' group.
        cmd = New OleDbCommand("select sum(netamt) from salewhosaledetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' SUM over no matching rows returns one row with DBNull, which is treated as 0, so an
            ' empty range contributes nothing instead of failing the cast.
            If IsDBNull(reader(0)) Then
                cashsalewho = 0
            Else
                cashsalewho = reader(0)
            End If
        End While
        reader.Close()

        cmd = New OleDbCommand("select sum(netamt) from salegreenvegdetails sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and entrydate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                cashsaleveg = 0
            Else
                cashsaleveg = reader(0)
            End If
        End While
        reader.Close()

        cmd = New OleDbCommand("select sum(netamt) from saleentrydetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                cashsaleretail = 0
            Else
                cashsaleretail = reader(0)
            End If
        End While
        reader.Close()
        ' Decimal sum written as text. Example: 500 retail + 200 veg + 0 wholesale gives 700.
        daybook.txttotalsalecash.Text = cashsaleretail + cashsaleveg + cashsalewho
    End Sub
    ''' <summary>
    ''' Computes opening cash as cash-in-hand sales before the report start, using the same three
    ''' tables and join as cashsalereport, and writes the total to txtopeningcash.
    ''' </summary>
    Public Sub cashsaleopening()
        oppcashsaleretail = 0
        oppcashsaleveg = 0
        oppcashsalewho = 0

        ' Zeroed first so a failure in the queries below leaves 0 instead of the previous run's
        ' figure.
        daybook.txtopeningcash.Text = 0


        ' The opening period runs from six years before the start date to the day before it.
        ' Example: a start of 10 April gives 10 April six years earlier through 9 April. The two
        ' pickers hold these dates; the queries read their Value back.
        DateTimePicker4start.Text = DateTimePicker1.Value.AddYears(-6)
        DateTimePicker3end.Text = DateTimePicker1.Value.AddDays(-1)


        cmd = New OleDbCommand("select sum(netamt) from salewhosaledetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                oppcashsalewho = 0
            Else
                oppcashsalewho = reader(0)
            End If
        End While
        reader.Close()

        cmd = New OleDbCommand("select sum(netamt) from salegreenvegdetails sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and entrydate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                oppcashsaleveg = 0
            Else
                oppcashsaleveg = reader(0)
            End If
        End While
        reader.Close()

        cmd = New OleDbCommand("select sum(netamt) from saleentrydetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.accgroup='CASH-IN-HAND' and invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                oppcashsaleretail = 0
            Else
                oppcashsaleretail = reader(0)
            End If
        End While
        reader.Close()
        ' Only cash sales make up the opening figure; receipts, vouchers and journals before the
        ' start date are not included in it.
        daybook.txtopeningcash.Text = oppcashsaleretail + oppcashsaleveg + oppcashsalewho
    End Sub

   

  
End Class
