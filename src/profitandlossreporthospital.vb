''' <summary>
''' Builds a trading and profit-and-loss statement in a five-column grid, with debit items in the
''' first two columns, a separator column, and credit items in the last two, and can copy that grid
''' into an Excel workbook. Load fills the date pickers from the financial-year table. Button6 reads
''' the option combos, clears the grid and most of the shared totals, then calls one of two report
''' builders. Both builders run one aggregate query at a time through the cmd and reader variables
''' over cnt, closing each reader before the next command, and add grid rows in the order the
''' results arrive. Only withouttaxwise derives gross and net profit from the totals it gathered;
''' Escape or the link label returns to the option panel.
''' </summary>
Public Class profitandlossreporthospital
    ''' <summary>
    ''' These totals are form fields rather than locals, so the trading figures at the end of
    ''' withouttaxwise can read values set by any query earlier in the same run. Next zeroes them
    ''' first, since a query that finds nothing leaves its total as it was.
    ''' </summary>
    Dim op, pur, estin, creditnote, saleentrypakka, saleentrypakkaret, saleestout, debit, closing As Decimal
    ''' <summary>
    ''' directexp is added to the debit side of the trading totals, and indirectincome is
    ''' overwritten on both its null and non-null paths in each branch of withouttaxwise.
    ''' </summary>
    Dim directexp, indirectexp, indirectincome As Decimal
    ''' <summary>
    ''' Hides the result panels and GroupBox4 so only the option panel shows at first, and copies
    ''' the company name from the accountwork form.
    ''' </summary>
    Private Sub profitandlossreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1.Hide()
        TextBox1.Text = accountwork.Labelcompany.Text
        ' If the table holds several rows, the loop leaves the pickers on the last row's dates.
        ' The values are assigned through Text, so each one is read back as a date string.
        cmd = New OleDb.OleDbCommand("select startdate,enddate from financialyeardate", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DateTimePicker1.Text = reader.Item(0)
            DateTimePicker2.Text = reader.Item(1)
        Loop
        reader.Close()
        ' Focus on Button6 lets Enter run the report straight away with the loaded dates.
        Button6.Select()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Only "N" gives the financial-year caption, and any other value, blank included, shows
        ' the picked range.
        If cmbdatewisereport.Text = "N" Then
            Label3.Text = " Financial Date"
        Else
            Label3.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text
        End If
        GroupBox1.Hide()
        GroupBox2.Show()
        GroupBox3.Show()
        DataGridView1.Show()
        DataGridView1.Select()
        ' Clearing first means each run starts from an empty grid rather than adding rows below
        ' the last report.
        DataGridView1.Rows.Clear()
        pur = 0
        ' saleentrypakka and saleentrypakkaret are not reset here, but every query path assigns
        ' both of them.
        op = 0 : estin = 0 : creditnote = 0 : saleestout = 0 : debit = 0 : closing = 0 : directexp = 0
        ' With a value other than "Y" or "N", neither builder runs and the grid stays empty.
        If cmbtaxcalculation.Text = "N" Then
            withouttaxwise()
        End If
        If cmbtaxcalculation.Text = "Y" Then
            taxwisereport()
        End If
    End Sub
    ''' <summary>
    ''' Totals netamt over all dates, ignoring the date-wise choice, and fills the same layout, but
    ''' it computes no profit: its summary rows hold fixed zeros.
    ''' </summary>
    Sub taxwisereport()
        ' A SUM over no rows still returns one row holding NULL, so the loop runs once and the
        ' IsDBNull branch turns it into 0.
        cmd = New OleDb.OleDbCommand("select sum(netamt) from salewhosaledetail", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrypakka = 0
            Else
                saleentrypakka = reader.Item(0)
            End If
        Loop
        reader.Close()
        cmd = New OleDb.OleDbCommand("select sum(netamt) from saleentrydetail", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrypakkaret = 0
            Else
                saleentrypakkaret = reader.Item(0)
            End If
        Loop
        reader.Close()
        cmd = New OleDb.OleDbCommand("select sum(oppqty*netpurrate) from stockentry ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' The opening-stock row also carries the Sale Account total on its credit side, e.g.
            ' 5000 wholesale plus 3000 sale entries shows 8000. The opening value is added as
            ' read, without a null check.
            DataGridView1.Rows.Add("Opening Stock", reader.Item(0), "  | ", "Sale Account", saleentrypakka + saleentrypakkaret)
            op = Val(reader.Item(0) & "")
        Loop
        reader.Close()

        ' Estimate rows appear only when estimate transactions are switched on.
        If cmbestimatetrans.Text = "Y" Then
            cmd = New OleDb.OleDbCommand("select sum(netamt) from salewholsaleestmatedetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add(".", ".", "  | ", "Sale Account(Est)", 0)
                Else
                    DataGridView1.Rows.Add(".", ".", "  | ", "Sale Account(Est)", reader.Item(0))
                End If
            Loop
            reader.Close()
        End If


        cmd = New OleDb.OleDbCommand("select sum(netamt) from purchaseentrydetail", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                DataGridView1.Rows.Add("Purchase Account", 0, "  | ", ".", ".")
            Else
                DataGridView1.Rows.Add("Purchase Account", reader.Item(0), "  | ", ".", ".")
            End If
        Loop
        reader.Close()
        If cmbestimatetrans.Text = "Y" Then
            cmd = New OleDb.OleDbCommand("select sum(netamt) from purchaseentrydetailest", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("Purchase Account(Est)", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("Purchase Account(Est)", reader.Item(0), "  | ", ".", ".")
                End If
            Loop
            reader.Close()
        End If
        ' Closing stock sums totalstock times netpurrate per item, e.g. 10 × 50 + 4 × 25 = 600.
        cmd = New OleDb.OleDbCommand("select sum(totalstock*netpurrate) from stockentry ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                DataGridView1.Rows.Add(".", " ", "  | ", "Closing Stock", 0)
            Else
                DataGridView1.Rows.Add(".", " ", "  | ", "Closing Stock", reader.Item(0))
            End If
        Loop
        reader.Close()
        ' Sums expamt over every incomeexp row, with no account-group join, unlike the
        ' direct-expense query in withouttaxwise.
        cmd = New OleDb.OleDbCommand("select sum(expamt) from incomeexp", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                DataGridView1.Rows.Add("Direct Expenses", 0, "  | ", ".", ".")
            Else
                DataGridView1.Rows.Add("Direct Expenses", reader.Item(0), "  | ", ".", ".")
            End If
        Loop
        reader.Close()
        ' These summary rows are fixed text and zeros; no total gathered above feeds them.
        DataGridView1.Rows.Add("Gross Profit", 0, "  | ", ".", ".")
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")
        DataGridView1.Rows.Add(".", 0, "  | ", ".", "0")
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")
        DataGridView1.Rows.Add("Indirect Expenses", 0, "  | ", "Gross Profit", "0")
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")
        DataGridView1.Rows.Add("Net Profit", 0, "  | ", "Indirect Expenses", "0")
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")

    End Sub
    ''' <summary>
    ''' Totals onamt instead of netamt. The "N" branch sums whole tables, and the other branch
    ''' limits the transaction tables to the picked range. Stock queries carry no date filter in
    ''' either branch, so opening and closing stock always cover all items.
    ''' </summary>
    Sub withouttaxwise()
        If cmbdatewisereport.Text = "N" Then
            cmd = New OleDb.OleDbCommand("select sum(onamt) from salewhosaledetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    saleentrypakka = 0
                Else
                    saleentrypakka = reader.Item(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select sum(onamt) from saleentrydetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    saleentrypakkaret = 0
                Else
                    saleentrypakkaret = reader.Item(0)
                End If
            Loop
            reader.Close()
            ' Opening stock here is valued at purrate, not the netpurrate the tax-wise report
            ' uses.
            cmd = New OleDb.OleDbCommand("select sum(oppqty*purrate) from stockentry ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add("Opening Stock", reader.Item(0), "  | ", "Sale Account", saleentrypakka + saleentrypakkaret)
                op = Val(reader.Item(0) & "")
            Loop
            reader.Close()


            If cmbestimatetrans.Text = "Y" Then
                cmd = New OleDb.OleDbCommand("select sum(onamt) from salewholsaleestmatedetail ", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows.Add(".", ".", "  | ", "Sale Account(Est)", 0)
                    Else
                        DataGridView1.Rows.Add(".", ".", "  | ", "Sale Account(Est)", reader.Item(0))
                        ' saleestout is set only on the non-null path; on a null sum it keeps the
                        ' zero from Button6.
                        saleestout = Val(reader.Item(0))
                    End If
                Loop
                reader.Close()
            End If

            ' Debit notes sit on the credit side next to sales, while credit notes below go on the
            ' debit side next to purchases.
            cmd = New OleDb.OleDbCommand("select sum(onamt) from debitnoteentrydetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add(".", ".", "  | ", "Debit Note (A/c)", 0)
                Else
                    DataGridView1.Rows.Add(".", ".", "  | ", "Debit Note (A/c)", reader.Item(0))
                    debit = Val(reader.Item(0))
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(onamt) from purchaseentrydetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("Purchase Account", 0, "  | ", ".", ".")

                Else
                    DataGridView1.Rows.Add("Purchase Account", reader.Item(0), "  | ", ".", ".")
                    pur = Val(reader.Item(0))
                End If
            Loop
            reader.Close()

            If cmbestimatetrans.Text = "Y" Then
                cmd = New OleDb.OleDbCommand("select sum(onamt) from purchaseentrydetailest ", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows.Add("Pur Account(Est)", 0, "  | ", ".", ".")
                    Else
                        DataGridView1.Rows.Add("Pur Account(Est)", reader.Item(0), "  | ", ".", ".")
                        estin = Val(reader.Item(0))
                    End If
                Loop
                reader.Close()
            End If
            cmd = New OleDb.OleDbCommand("select sum(onamt) from creditnotedetail", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("Credit Note A/c", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("Credit Note A/c", reader.Item(0), "  | ", ".", ".")
                    creditnote = Val(reader.Item(0))
                End If
            Loop
            reader.Close()
            ' This branch values closing stock at purrate, the same rate as its opening stock.
            cmd = New OleDb.OleDbCommand("select sum(totalstock*purrate) from stockentry ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add(".", ".", "  | ", "Closing Stock", 0)
                Else
                    DataGridView1.Rows.Add(".", ".", "  | ", "Closing Stock", reader.Item(0))
                    ' The sum is assigned straight to the Decimal field, without passing through
                    ' Val.
                    closing = reader.Item(0)
                End If
            Loop
            reader.Close()
            ' The join keeps only incomeexp rows whose account belongs to group
            ' 'Expenses(Direct)'. An account name listed several times in accountnameentry would
            ' have its expenses counted once per listing.
            cmd = New OleDb.OleDbCommand("select sum(expamt) from accountnameentry ac,incomeexp ve where ac.accgroup='Expenses(Direct)' and ac.accname=ve.accountname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("Direct Expenses", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("Direct Expenses", reader.Item(0), "  | ", ".", ".")
                    directexp = Val(reader.Item(0))
                End If
            Loop
            reader.Close()
            ' Indirect income gets no row of its own here; it appears only on the Net Profit row
            ' at the end.
            cmd = New OleDb.OleDbCommand("select sum(incomeamt) from accountnameentry ac,incomeexp ve where ac.accgroup='Income(InDirect)' and ac.accname=ve.accountname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    indirectincome = 0
                Else
                    indirectincome = Val(reader.Item(0))
                End If

            Loop
            reader.Close()
        Else
            ' Each bound is formatted month-first with a literal dash and wrapped in # as a date
            ' literal, so the order does not follow the Windows culture, and the time of day on
            ' the pickers is dropped. BETWEEN includes both end days.
            cmd = New OleDb.OleDbCommand("select sum(onamt) from salewhosaledetail where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    saleentrypakka = 0
                Else
                    saleentrypakka = reader.Item(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select sum(onamt) from saleentrydetail where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    saleentrypakkaret = 0
                Else
                    saleentrypakkaret = reader.Item(0)
                End If
            Loop
            reader.Close()
            ' The opening stock stays undated even in the date-wise branch.
            cmd = New OleDb.OleDbCommand("select sum(oppqty*purrate) from stockentry ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add("opening stock", reader.Item(0), " | ", "sale account", saleentrypakka + saleentrypakkaret)
                op = Val(reader.Item(0) & "")
            Loop
            reader.Close()

            If cmbestimatetrans.Text = "Y" Then
                cmd = New OleDb.OleDbCommand("select sum(onamt) from salewholsaleestmatedetail where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows.Add(".", ".", "  | ", "sale account(est)", 0)
                    Else
                        DataGridView1.Rows.Add(".", ".", "  | ", "sale account(est)", reader.Item(0))
                        saleestout = Val(reader.Item(0))
                    End If
                Loop
                reader.Close()

            End If
            ' Unlike the other totals, pur takes the reader value directly rather than through
            ' Val.
            cmd = New OleDb.OleDbCommand("select sum(onamt) from purchaseentrydetail where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("purchase account", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("purchase account", reader.Item(0), "  | ", ".", ".")
                    pur = reader.Item(0)
                End If
            Loop
            reader.Close()

            If cmbestimatetrans.Text = "Y" Then
                cmd = New OleDb.OleDbCommand("select sum(onamt) from purchaseentrydetailest where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows.Add("purchase account(est)", 0, "  | ", ".", ".")
                    Else
                        DataGridView1.Rows.Add("purchase account(est)", reader.Item(0), "  | ", ".", ".")
                        estin = Val(reader.Item(0))
                    End If
                Loop
                reader.Close()
            End If

            ' No debit-note query runs in the date-wise branch, so debit stays at the zero Button6
            ' set and adds nothing to the credit side.
            cmd = New OleDb.OleDbCommand("select sum(onamt) from creditnotedetail  where invdate between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("credit note a/c", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("credit note a/c", reader.Item(0), "  | ", ".", ".")
                    creditnote = Val(reader.Item(0))
                End If
            Loop
            reader.Close()
            ' In this branch, closing stock is valued at netpurrate while opening stock above uses
            ' purrate.
            cmd = New OleDb.OleDbCommand("select sum(totalstock*netpurrate) from stockentry ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add(".", ".", "  | ", "closing stock", 0)
                Else
                    DataGridView1.Rows.Add(".", ".", "  | ", "closing stock", reader.Item(0))
                    closing = reader.Item(0)
                End If
            Loop
            reader.Close()
            ' The total filtered by dateentry is stored in directexp, so it counts on the debit
            ' side of the trading totals whatever the row label reads.
            cmd = New OleDb.OleDbCommand("select sum(expamt) from accountnameentry ac,incomeexp ve where ac.accgroup='expenses(direct)' and ac.accname=ve.accountname and dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1.Rows.Add("indirect expenses", 0, "  | ", ".", ".")
                Else
                    DataGridView1.Rows.Add("indirect expenses", reader.Item(0), "  | ", ".", ".")
                    directexp = Val(reader.Item(0))
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select sum(incomeamt) from accountnameentry ac,incomeexp ve where ac.accgroup='Income(InDirect)' and ac.accname=ve.accountname  and dateentry between #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    indirectincome = 0
                Else
                    indirectincome = Val(reader.Item(0))
                End If

            Loop
            reader.Close()
        End If
        Dim trdingin, trdingout, grosprofit As Decimal
        ' Val turns each Decimal into a Double through its text, and the sum is stored back as
        ' Decimal. For example, opening 1000 + purchases 4000 + estimate purchases 500 + credit
        ' notes 200 + direct expenses 800 gives 6500.
        trdingin = Val(op) + Val(pur) + Val(estin) + Val(creditnote) + directexp
        ' For example, sales 5000 + 2000 + estimate sales 600 + debit notes 0 + closing stock 1000
        ' gives 8600.
        trdingout = Val(saleentrypakka) + Val(saleentrypakkaret) + Val(saleestout) + Val(debit) + Val(closing)
        ' Credit side minus debit side, so with the numbers above this is 8600 - 6500 = 2100.
        grosprofit = Val(trdingout) - Val(trdingin)
        ' Gross profit is entered on the debit side so that side adds up to the credit total,
        ' rounded to two places.
        DataGridView1.Rows.Add("Gross Profit", Math.Round(Val(grosprofit), 2), "  | ", ".", ".")
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")
        ' Both totals show trdingin plus gross profit. Since gross is trdingout minus trdingin,
        ' each equals trdingout: 6500 + 2100 = 8600 on both sides. A loss, e.g. in 9000 and out
        ' 8600, shows gross as -400 and still gives 8600 twice.
        DataGridView1.Rows.Add(".", Math.Round(Val(trdingin) + Val(grosprofit), 2), "  | ", ".", Math.Round(Val(trdingin) + Val(grosprofit), 2))
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")

        ' The gross profit is carried down to the credit side of the profit-and-loss section below
        ' the trading totals.
        DataGridView1.Rows.Add("Indirect Expenses", indirectexp, "  | ", "Gross Profit", Math.Round(Val(grosprofit), 2))
        DataGridView1.Rows.Add(".", "--------", "  | ", ".", "--------")
        ' The direct expenses are already taken off the gross profit, so with gross 2100, indirect
        ' income 400 and no indirect expenses, this row shows (2100 + 400) - 0 = 2500.
        DataGridView1.Rows.Add("Net Profit", Math.Round((grosprofit + indirectincome) - indirectexp, 2), "  | ", "Indirect Income", indirectincome)
    End Sub

    ''' <summary>
    ''' Returns to the option panel; the grid keeps its rows until the next Button6 run clears them.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox1.Show()
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1.Hide()
        cmbdatewisereport.Select()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape does the same as the link label, so the keyboard alone can get back to the options.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1.Hide()
            cmbdatewisereport.Select()

        End If
    End Sub

    ''' <summary>
    ''' Starts Excel through interop and adds a new workbook. Its active sheet receives one header
    ''' row, then one row for each grid row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim excel As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim wBook As Microsoft.Office.Interop.Excel.Workbook
        Dim wSheet As Microsoft.Office.Interop.Excel.Worksheet

        wBook = excel.Workbooks.Add()

        Dim i, j As Integer
        Dim iR, iC As Integer
        Dim colFlag As Integer
        Try

            wSheet = wBook.ActiveSheet()

            wSheet.Name = "ExportedFromDatGrid"



            iR = 1
            iC = 1
            colFlag = 0

            ' colFlag becomes 1 when any cell of the first grid row has an orange back colour. The
            ' loops below then export only the orange columns; otherwise they export every column.
            ' With an empty grid, Rows(0) throws and the Catch shows the message.
            For i = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    colFlag = 1
                End If
            Next


            ' Headers go in sheet row 1, and iC advances only for columns that are exported, so
            ' the sheet has no gaps.
            For i = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If iR = 1 Then
                        wSheet.Cells(iR, iC) = DataGridView1.Columns(i).HeaderText
                    End If
                    iC += 1
                End If
                If colFlag = 0 Then
                    If iR = 1 Then
                        wSheet.Cells(iR, iC) = DataGridView1.Columns(i).HeaderText
                    End If
                    iC += 1
                End If
            Next

            iC = 1
            iR += 1

            ' Data starts at sheet row 2. A cell with no value is written as "0.00", while the "."
            ' and dash placeholders are copied as text.
            For j = 0 To DataGridView1.Rows.Count - 1
                For i = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        If DataGridView1.Rows(j).Cells(i).Value <> Nothing Then
                            wSheet.Cells(iR, iC) = DataGridView1.Rows(j).Cells(i).Value.ToString
                            iC = iC + 1
                        Else
                            wSheet.Cells(iR, iC) = "0.00"
                            iC = iC + 1
                        End If
                    End If
                    If colFlag = 0 Then
                        If DataGridView1.Rows(j).Cells(i).Value <> Nothing Then
                            wSheet.Cells(iR, iC) = DataGridView1.Rows(j).Cells(i).Value.ToString
                            iC = iC + 1
                        Else
                            wSheet.Cells(iR, iC) = "0.00"
                            iC = iC + 1
                        End If
                    End If
                Next
                iC = 1
                iR = iR + 1

            Next

            ' Saves under a fixed name on the user's Desktop, so each export targets the same
            ' file.
            wBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PROFIT & LOSS_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PROFIT & LOSS_REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit in Finally, so the instance is closed whether the save succeeded or
            ' failed.
            excel.Quit()
            wBook = Nothing
            excel = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' GroupBox4, hidden on load, is shown only while CheckBox1 is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            GroupBox4.Show()
        Else
            GroupBox4.Hide()
        End If
    End Sub
End Class
