' Builds two reports on one form. The receipt report draws on income/expense entries and sales
' receipts, and the expense report draws on expense vouchers and purchase payments. Each button
' click first fills a detail grid with dated rows and a closing total row, then fills a summary
' grid that has one row per entry type and that type's summed amount. The CASH-IN-HAND summary row
' is overwritten by whichever sums the selected checkboxes enable, in a fixed order. Every query
' runs through the shared cmd, reader and cnt, so each reader is closed before the next command
' executes on that connection. Two Excel exports copy the detail grids to workbooks on the
' desktop.
Imports System.Data.OleDb

Public Class collectionreport
    ''' <summary>
    ''' Running totals shared by the report handlers. receiptamt and salerecamt hold receipt and
    ''' sales totals. expamt and purexpamt hold expense and purchase totals. Each report handler
    ''' resets its pair to zero first, sums the detail rows into it, and later reuses the same
    ''' fields while building the summary grid.
    ''' </summary>
    Dim receiptamt, salerecamt, recamt, salerec, expamt, purexpamt As Decimal

    ''' <summary>
    ''' Runs the receipt report. The date range goes from DateTimePicker2 (start) to DateTimePicker1
    ''' (end), and both ends are inclusive because the queries use BETWEEN. CheckBox1money includes
    ''' incomeexp credit entries and CheckBox2sale includes sales receipts. chkpartywise limits both
    ''' to the account chosen in ComboBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrec.Click
        ' Party-wise branch: every query carries an accountname=? filter fed from ComboBox1.Text.
        If chkpartywise.Checked = True Then
            Try
                ' The grid and totals are reset so that repeated clicks replace the report rather
                ' than append to it.
                DataGridView1receipt.Rows.Clear()
                receiptamt = 0
                salerecamt = 0
                recamt = 0
                If CheckBox1money.Checked = True Then
                    ' Dates are built into Access-style #...# literals, formatted month first with
                    ' literal dashes so the current culture's date separator does not alter them.
                    ' The time of day is dropped.
                    cmd = New OleDbCommand("select mode,billno,dateentry,accountname,expamt,incomeamt,0,0,0,type from incomeexp where drcrname='Cr' and accountname=? and  dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# order by dateentry asc", cnt)
                    ' OleDb binds ? placeholders by position, not by the parameter name, so
                    ' parameters must be added in the same order the ?s appear in the SQL.
                    cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        ' Fills the ten grid columns in the select order. Column 5 (incomeamt) is
                        ' the amount that the total row lines up under.
                        DataGridView1receipt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                        ' Adds each row's incomeamt to the receipt total, in the order rows come
                        ' back sorted by date.
                        receiptamt = receiptamt + reader(5)
                    Loop
                    reader.Close()
                End If

                If CheckBox2sale.Checked = True Then
                    ' Sales receipts: only invoices with receiveamt greater than zero are listed,
                    ' so invoices with nothing received are left out.
                    cmd = New OleDbCommand("select entrytype,entryno,invdate,accountname,mobileno,receiveamt,0,0,otherrectype from saleentrywho where accountname=? and  invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0 order by invdate asc ", cnt)
                    cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        ' The tenth column is filled with the constant CASH-IN-HAND, so every
                        ' sales receipt is labelled with that type in the detail grid.
                        DataGridView1receipt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), "CASH-IN-HAND")
                        ' Adds each row's receiveamt to the sales total, which is kept separate
                        ' from receiptamt so the total row can add the two.
                        salerecamt = salerecamt + reader(5)
                    Loop
                    reader.Close()
                End If
                ' The total row has only six values: the label sits in column 4 and the amount in
                ' column 5, under the amount column. With both boxes checked, say 800 of receipts
                ' and 1200 of sales, it shows 2000.
                DataGridView1receipt.Rows.Add(" ", " ", " ", " ", "Total:", receiptamt + salerecamt)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                DataGridView2res.Rows.Clear()
                ' The summary rows come from the distinct types of debit ('Dr') entries. Each row
                ' starts at 0 and is then overwritten by the sums below.
                cmd = New OleDbCommand("select distinct type from incomeexp where drcrname='Dr'", cnt)
                reader = cmd.ExecuteReader()
                Do While (reader.Read())
                    Me.DataGridView2res.Rows.Add(reader(0), 0)
                Loop
                reader.Close()
                ' For each type row, the enabled queries run in order: per-type income, then
                ' CASH-IN-HAND income, then sales, then the combined case. The last write to the
                ' CASH-IN-HAND row wins.
                For i As Integer = 0 To DataGridView2res.Rows.Count - 1 Step 1
                    If CheckBox1money.Checked = True Then
                        ' Sums credit incomeamt for this account and this row's type. Parameters
                        ' go account first, then type, to match the ? order. SQL SUM over no rows
                        ' returns NULL, so types with no entries get a DBNull cell instead of 0.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Cr' and accountname=? and type=? and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                        cmd.Parameters.AddWithValue("@type", DataGridView2res.Rows(i).Cells(0).Value)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                        Loop
                        reader.Close()
                        ' Returns the CASH-IN-HAND credit sum and writes it only into the row
                        ' whose type is CASH-IN-HAND. Other rows read it but leave their cell
                        ' unchanged.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Cr' and accountname=? and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If

                    If CheckBox2sale.Checked = True Then

                        ' Sums this account's sales receipts. With sales checked, this sum
                        ' replaces whatever income sum the CASH-IN-HAND row held.
                        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=? and invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                                ' salerecamt is overwritten with the summary sum, falling back to
                                ' 0 when the sum is NULL. The detail total row was already
                                ' written, so the grid's total is not affected.
                                salerecamt = If(IsDBNull(reader(0)), 0, reader(0))

                            End If
                        Loop
                        reader.Close()
                    End If
                    ' When both sources are checked, the CASH-IN-HAND row is rebuilt as cash
                    ' income plus sales receipts. The And here evaluates both checkbox values.
                    If CheckBox2sale.Checked = True And CheckBox1money.Checked = True Then
                        ' This cash-income sum filters on drcrname='Dr'. The result is stored in
                        ' receiptamt, again after the detail total row has been written.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Dr' and accountname=? and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                                receiptamt = If(IsDBNull(reader(0)), 0, reader(0))
                            End If
                        Loop
                        reader.Close()
                        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=? and invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            ' Combines the two sources. With no sales receipts the row gets
                            ' receiptamt plus salerecamt, and salerecamt is 0 from the NULL
                            ' fallback above. Otherwise it gets the sales sum plus receiptamt. For
                            ' example, 500 of cash income and 1200 of sales gives 1700.
                            If IsDBNull(reader(0)) Then
                                If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                    DataGridView2res.Rows(i).Cells(1).Value = 0 + receiptamt + salerecamt

                                End If

                            Else
                                If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                    DataGridView2res.Rows(i).Cells(1).Value = reader(0) + receiptamt

                                End If
                            End If
                        Loop
                        reader.Close()
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else

            ' All-accounts branch: the same two grids are built with no account filter. Income
            ' rows are limited to mode 'RECEIPT'.
            Try
                DataGridView1receipt.Rows.Clear()
                receiptamt = 0
                salerecamt = 0
                recamt = 0
                If CheckBox1money.Checked = True Then
                    ' Lists credit income entries of mode RECEIPT across all accounts, sorted by
                    ' date, and accumulates incomeamt into receiptamt.
                    cmd = New OleDbCommand("select mode,billno,dateentry,accountname,expamt,incomeamt,0,0,0,type from incomeexp where drcrname='Cr' and mode='RECEIPT' and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# order by dateentry asc ", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1receipt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                        receiptamt = receiptamt + reader(5)
                    Loop
                    reader.Close()
                End If
                If CheckBox2sale.Checked = True Then
                    ' Lists every account's sales with receiveamt greater than zero. As in the
                    ' party-wise branch, the tenth grid column is the constant CASH-IN-HAND.
                    cmd = New OleDbCommand("select entrytype,entryno,invdate,accountname,mobileno,receiveamt,0,0,0,otherrectype from saleentrywho where invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0 order by invdate asc ", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1receipt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), "CASH-IN-HAND")
                        salerecamt = salerecamt + reader(5)
                    Loop
                    reader.Close()
                End If
                ' The total row has the same layout as the party-wise one: label in column 4 and
                ' receiptamt + salerecamt in column 5.
                DataGridView1receipt.Rows.Add(" ", " ", " ", " ", "Total:", receiptamt + salerecamt)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                DataGridView2res.Rows.Clear()
                ' The type list again comes from distinct debit types, with each row seeded to 0.
                cmd = New OleDbCommand("select distinct type from incomeexp where drcrname='Dr'", cnt)
                reader = cmd.ExecuteReader()
                Do While (reader.Read())
                    Me.DataGridView2res.Rows.Add(reader(0), 0)
                Loop
                reader.Close()
                For i As Integer = 0 To DataGridView2res.Rows.Count - 1 Step 1
                    If CheckBox1money.Checked = True Then
                        ' This branch sums incomeamt over debit ('Dr') entries of each type. A
                        ' type with no entries in the range gets DBNull.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Dr' and type=? and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@type", DataGridView2res.Rows(i).Cells(0).Value)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                        Loop
                        reader.Close()
                        ' Writes the CASH-IN-HAND debit sum into the CASH-IN-HAND row only.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Dr' and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If
                    If CheckBox2sale.Checked = True Then
                        ' Sums all sales receipts in the range. The CASH-IN-HAND cell takes the
                        ' raw result, which may be DBNull, while salerecamt takes 0 in that case.
                        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where  invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                If IsDBNull(reader(0)) Then
                                    DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                                    salerecamt = 0

                                Else
                                    DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                                    salerecamt = reader(0)

                                End If
                            End If
                        Loop
                        reader.Close()
                    End If
                    If CheckBox2sale.Checked = True And CheckBox1money.Checked = True Then

                        ' With both boxes checked, the CASH-IN-HAND row first gets the cash debit
                        ' sum, or 0 if NULL, and the same value is kept in receiptamt.
                        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where drcrname='Dr' and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                If IsDBNull(reader(0)) Then
                                    DataGridView2res.Rows(i).Cells(1).Value = 0
                                    receiptamt = 0

                                Else
                                    DataGridView2res.Rows(i).Cells(1).Value = reader(0)
                                    receiptamt = reader(0)

                                End If

                            End If
                        Loop
                        reader.Close()

                        ' Then the sales sum is added to that cell. With no sales the cell is set
                        ' to receiptamt.
                        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where  invdate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView2res.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                If IsDBNull(reader(0)) Then
                                    DataGridView2res.Rows(i).Cells(1).Value = 0 + receiptamt
                                Else
                                    ' Val reads the cash sum just written back out of the cell
                                    ' before adding the sales total. For example, a cash sum of
                                    ' 300 and sales of 900 give 1200.
                                    DataGridView2res.Rows(i).Cells(1).Value = (Val(DataGridView2res.Rows(i).Cells(1).Value) + reader(0))

                                End If

                            End If
                        Loop
                        reader.Close()
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' On load: the account picker stays hidden until party-wise mode is chosen, receipts and
    ''' expense vouchers start checked, and both account combos are filled.
    ''' </summary>
    Private Sub collectionreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Hide()
        CheckBox1money.Checked = True
        chkexpamt.Checked = True
        Try
            ' The account names, in ascending order, feed ComboBox1 for the receipt report and
            ' ComboBox2 for the expense report.
            cmd = New OleDbCommand("select accname from accountnameentry order by accname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ComboBox1.Items.Add(reader(0))
                ComboBox2.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Exports DataGridView1receipt to a new Excel workbook. Excel cells are 1-based: m is the
        ' sheet row and j the sheet column, and both restart at 1.
        Dim app As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim book As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            sheet = CType(book.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            'Add table headers going cell by cell
            sheet.Name = "ExportedFromDatGrid"
            Dim i As Integer
            Dim j As Integer
            Dim m As Integer
            Dim k As Integer
            m = 1
            j = 1
            ' tr becomes 1 if any cell of the grid's first row has an orange back colour. In that
            ' case only orange columns are exported; otherwise every column is. If the grid has no
            ' rows, Rows(0) throws and the Catch shows the message.
            Dim tr As Integer = 0
            For i = 0 To DataGridView1receipt.Columns.Count - 1 Step 1
                If DataGridView1receipt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    tr = 1
                End If
            Next
            ' Writes header text. For each column exactly one of the two blocks can run, because
            ' when tr is 0 no first-row cell is orange. This keeps j advancing once per exported
            ' column.
            For i = 0 To DataGridView1receipt.Columns.Count - 1 Step 1
                If DataGridView1receipt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If m = 1 Then
                        sheet.Cells(m, j) = DataGridView1receipt.Columns(i).HeaderText
                    End If
                    j = j + 1
                End If
                If tr = 0 Then
                    If m = 1 Then
                        sheet.Cells(m, j) = DataGridView1receipt.Columns(i).HeaderText
                    End If
                    j = j + 1
                End If
            Next
            j = 1
            m = m + 1

            ' Copies every grid row, the total row included, choosing columns with the same
            ' first-row colour test used for the headers so that the data stays under its header.
            For k = 0 To DataGridView1receipt.Rows.Count - 1 Step 1
                For i = 0 To DataGridView1receipt.Columns.Count - 1 Step 1
                    If DataGridView1receipt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        ' The loose VB comparison with Nothing treats Nothing itself, and values
                        ' equal to their type's default such as 0 or an empty string, as missing.
                        ' Those cells are written as "0.00".
                        If DataGridView1receipt.Rows(k).Cells(i).Value <> Nothing Then
                            sheet.Cells(m, j) = DataGridView1receipt.Rows(k).Cells(i).Value.ToString
                            j = j + 1
                        Else

                            sheet.Cells(m, j) = "0.00"
                            j = j + 1
                        End If
                    End If
                    If tr = 0 Then
                        If DataGridView1receipt.Rows(k).Cells(i).Value <> Nothing Then
                            sheet.Cells(m, j) = DataGridView1receipt.Rows(k).Cells(i).Value.ToString
                            j = j + 1
                        Else

                            sheet.Cells(m, j) = "0.00"
                            j = j + 1
                        End If
                    End If
                Next
                j = 1
                m = m + 1
            Next

            ' Saves to Receipt_collection.xlsx on the current user's desktop, then reports
            ' success.
            book.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "Receipt_collection.xlsx")

            MessageBox.Show("Export Successfull < Receipr Collection")
        Catch ee As Exception
            MessageBox.Show(ee.Message)
        Finally
            ' Excel is quit in Finally so that the hidden Excel process ends even when the export
            ' fails partway.
            app.Quit()
            book = Nothing
            app = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Shows the receipt account picker only while party-wise mode is checked, matching the branch
    ''' Button1_Click takes.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkpartywise.CheckedChanged
        If chkpartywise.Checked = True Then
            ComboBox1.Show()

        Else
            ComboBox1.Hide()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

    End Sub

    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3end.ValueChanged

    End Sub
    ''' <summary>
    ''' Runs the expense report. The range goes from DateTimePicker4start to DateTimePicker3end.
    ''' chkexpamt includes incomeexp debit entries and chkpurexp includes purchase payments.
    ''' chkaccountnamepur limits both to the account in ComboBox2.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexp.Click
        Label1.Text = "  Expenses Report  "
        ' Party-wise branch: every query carries accountname=? bound from ComboBox2.Text.
        If chkaccountnamepur.Checked = True Then
            Try
                DataGridView1voucher.Rows.Clear()
                DataGridView1ho.Rows.Clear()
                expamt = 0
                purexpamt = 0
                If chkexpamt.Checked = True Then

                    ' Expense rows are ordered by bill number rather than by date. Column 4 is a
                    ' constant 0 and column 5 holds expamt, which is summed into the expamt field.
                    cmd = New OleDbCommand("select mode,billno,dateentry,accountname,0,expamt,0,0,0,type from incomeexp where drcrname='Dr' and accountname=? and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# order by billno asc ", cnt)
                    cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1voucher.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                        expamt = expamt + reader(5)
                    Loop
                    reader.Close()
                End If
                If chkpurexp.Checked = True Then

                    ' Purchases with receiveamt greater than zero are listed in entry-number
                    ' order, with the tenth column set to CASH-IN-HAND. Their receiveamt is summed
                    ' into purexpamt.
                    cmd = New OleDbCommand("select entrytype,entryno,invdate,accountname,mobileno,receiveamt,0,0,0 from purchaseentry where accountname=? and  invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0 order by entryno asc ", cnt)
                    cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1voucher.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), "CASH-IN-HAND")
                        purexpamt = purexpamt + reader(5)
                    Loop
                    reader.Close()
                End If
                ' The total row puts the label in column 4 and expamt + purexpamt in column 5,
                ' under the amount column.
                DataGridView1voucher.Rows.Add(" ", " ", " ", " ", "Total:", expamt + purexpamt)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                DataGridView1ho.Rows.Clear()
                ' The expense summary rows come from distinct credit ('Cr') types, each seeded
                ' with 0.
                cmd = New OleDbCommand("select distinct type from incomeexp where drcrname='Cr'", cnt)
                reader = cmd.ExecuteReader()
                Do While (reader.Read())
                    Me.DataGridView1ho.Rows.Add(reader(0), 0)
                Loop
                reader.Close()
                For i As Integer = 0 To DataGridView1ho.Rows.Count - 1 Step 1
                    If chkexpamt.Checked = True Then
                        ' Sums debit expamt for the account and this row's type. Account is added
                        ' before type to match the ? order. Types with no entries get DBNull.
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Dr' and accountname=? and type=? and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                        cmd.Parameters.AddWithValue("@type", DataGridView1ho.Rows(i).Cells(0).Value)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                        Loop
                        reader.Close()
                        ' Writes the CASH-IN-HAND debit expense sum into the CASH-IN-HAND row
                        ' only.
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Dr' and accountname=? and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If

                    ' With purchases checked, the account's purchase payments replace the
                    ' CASH-IN-HAND value. A NULL sum is stored as DBNull.
                    If chkpurexp.Checked = True Then
                        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=? and invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If
                    If chkpurexp.Checked = True And chkexpamt.Checked = True Then
                        ' In the combined case, the cash sum filters on drcrname='Cr' and is kept
                        ' in expamt, falling back to 0 when NULL. The detail total row was already
                        ' written, so it is unaffected.
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Cr' and accountname=? and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                                expamt = If(IsDBNull(reader(0)), 0, reader(0))
                            End If
                        Loop
                        reader.Close()
                        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=? and invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        cmd.Parameters.AddWithValue("@accountname", ComboBox2.Text)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            ' Adds the purchase payments to that cash sum, or uses the cash sum
                            ' alone when there are none. For example, cash 250 and purchases 750
                            ' give 1000.
                            If IsDBNull(reader(0)) Then
                                If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                    DataGridView1ho.Rows(i).Cells(1).Value = 0 + expamt
                                End If
                            Else
                                If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                    DataGridView1ho.Rows(i).Cells(1).Value = reader(0) + expamt

                                End If
                            End If
                        Loop
                        reader.Close()
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            ' All-accounts branch: expense rows are limited to entrytype 'VOUCHER', and purchases
            ' are not filtered by account.
            Try
                DataGridView1voucher.Rows.Clear()
                expamt = 0
                purexpamt = 0
                If chkexpamt.Checked = True Then
                    ' Lists debit voucher entries in bill-number order and sums their expamt.
                    cmd = New OleDbCommand("select mode,billno,dateentry,accountname,0,expamt,0,0,0,type from incomeexp where entrytype='VOUCHER' and drcrname='Dr' and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# order by billno asc ", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1voucher.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                        expamt = expamt + reader(5)
                    Loop
                    reader.Close()
                End If
                If chkpurexp.Checked = True Then

                    ' Lists every purchase with receiveamt greater than zero, tagged CASH-IN-HAND,
                    ' and sums it into purexpamt.
                    cmd = New OleDbCommand("select entrytype,entryno,invdate,accountname,mobileno,receiveamt,0,0,0 from purchaseentry where invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0 order by entryno asc ", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1voucher.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), "CASH-IN-HAND")
                        purexpamt = purexpamt + reader(5)
                    Loop
                    reader.Close()
                End If
                ' The total row uses the label "Total(v):" and the same column layout as the
                ' party-wise total.
                DataGridView1voucher.Rows.Add(" ", " ", " ", " ", "Total(v):", expamt + purexpamt)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' The summary grid is cleared here, so it is rebuilt from distinct credit types on
                ' each click.
                DataGridView1ho.Rows.Clear()
                cmd = New OleDbCommand("select distinct type from incomeexp where drcrname='Cr'", cnt)
                reader = cmd.ExecuteReader()
                Do While (reader.Read())
                    Me.DataGridView1ho.Rows.Add(reader(0), 0)
                Loop
                reader.Close()
                For i As Integer = 0 To DataGridView1ho.Rows.Count - 1 Step 1
                    If chkexpamt.Checked = True Then
                        ' This branch sums expamt over credit ('Cr') entries of each type. With no
                        ' matches the cell is DBNull.
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Cr' and type=? and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        cmd.Parameters.AddWithValue("@type", DataGridView1ho.Rows(i).Cells(0).Value)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                        Loop
                        reader.Close()
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Cr' and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If
                    If chkpurexp.Checked = True Then

                        ' The total of all purchase payments replaces the CASH-IN-HAND value.
                        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where  invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                            End If
                        Loop
                        reader.Close()
                    End If
                    If chkexpamt.Checked = True And chkpurexp.Checked = True Then
                        ' In the combined case, the CASH-IN-HAND cell and expamt are set to the
                        ' credit cash sum, with expamt falling back to 0 when NULL.
                        cmd = New OleDbCommand("select sum(expamt) from incomeexp where drcrname='Cr' and type='CASH-IN-HAND' and dateentry between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "#", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                DataGridView1ho.Rows(i).Cells(1).Value = reader(0)
                                expamt = If(IsDBNull(reader(0)), 0, reader(0))
                            End If
                        Loop
                        reader.Close()
                        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where  invdate between #" + DateTimePicker4start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker3end.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If DataGridView1ho.Rows(i).Cells(0).Value = "CASH-IN-HAND" Then
                                ' A NULL purchase sum counts as 0 and the cash sum is added. For
                                ' example, purchases 600 and cash 150 give 750.
                                DataGridView1ho.Rows(i).Cells(1).Value = If(IsDBNull(reader(0)), 0, reader(0)) + expamt

                            End If
                        Loop
                        reader.Close()
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub


    ''' <summary>
    ''' Appends the account's incomeexp rows, both debit and credit, ordered by entrynomn, to the
    ''' receipt grid. It neither clears the grid nor resets receiptamt, so each call adds to the
    ''' rows and the total already there.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmd = New OleDbCommand("select mode,billno,dateentry,accountname,expamt,incomeamt,0,0,0,entrytype from incomeexp where accountname=? and dateentry between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# order by entrynomn asc ", cnt)
        cmd.Parameters.AddWithValue("@accountname", ComboBox1.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView1receipt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
            receiptamt = receiptamt + reader(5)
        Loop
        reader.Close()

    End Sub

    Private Sub chkpersonname_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Retitles the form label and empties the receipt grid, leaving the totals as they were.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = "  Head quater Collection  "
        DataGridView1receipt.Rows.Clear()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Exports DataGridView1voucher with the same rules as the receipt export: orange first-row
        ' cells pick the columns, and missing values become "0.00".
        Dim app As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim book As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            sheet = CType(book.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            'Add table headers going cell by cell
            sheet.Name = "ExportedFromDatGrid"
            Dim i As Integer
            Dim j As Integer
            Dim m As Integer
            Dim k As Integer
            m = 1
            j = 1
            Dim tr As Integer = 0
            ' tr is set when any first-row cell is orange, which limits the export to those
            ' columns. An empty grid throws at Rows(0), and the Catch reports it.
            For i = 0 To DataGridView1voucher.Columns.Count - 1 Step 1
                If DataGridView1voucher.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    tr = 1
                End If
            Next
            For i = 0 To DataGridView1voucher.Columns.Count - 1 Step 1
                If DataGridView1voucher.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If m = 1 Then
                        sheet.Cells(m, j) = DataGridView1voucher.Columns(i).HeaderText
                    End If
                    j = j + 1
                End If
                If tr = 0 Then
                    If m = 1 Then
                        sheet.Cells(m, j) = DataGridView1voucher.Columns(i).HeaderText
                    End If
                    j = j + 1
                End If
            Next
            j = 1
            m = m + 1

            For k = 0 To DataGridView1voucher.Rows.Count - 1 Step 1
                For i = 0 To DataGridView1voucher.Columns.Count - 1 Step 1
                    ' The column choice uses row 0's colours for every row so that data columns
                    ' stay aligned with the headers written above.
                    If DataGridView1voucher.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        If DataGridView1voucher.Rows(k).Cells(i).Value <> Nothing Then
                            sheet.Cells(m, j) = DataGridView1voucher.Rows(k).Cells(i).Value.ToString
                            j = j + 1
                        Else

                            sheet.Cells(m, j) = "0.00"
                            j = j + 1
                        End If
                    End If
                    If tr = 0 Then
                        If DataGridView1voucher.Rows(k).Cells(i).Value <> Nothing Then
                            sheet.Cells(m, j) = DataGridView1voucher.Rows(k).Cells(i).Value.ToString
                            j = j + 1
                        Else

                            sheet.Cells(m, j) = "0.00"
                            j = j + 1
                        End If
                    End If
                Next
                j = 1
                m = m + 1
            Next

            ' Saves to VOUCHER_REPORT.xlsx on the desktop. The Finally block quits Excel whether
            ' or not the save succeeds.
            book.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "VOUCHER_REPORT.xlsx")

            MessageBox.Show("Export Successfull-> VOUCHER REPORT")
        Catch ee As Exception
            MessageBox.Show(ee.Message)
        Finally
            app.Quit()
            book = Nothing
            app = Nothing
        End Try

    End Sub


    Private Sub DataGridView3voucher_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1voucher.CellContentClick

    End Sub
End Class
