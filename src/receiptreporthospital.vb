' Lists hospital expense vouchers, or money receipts, in one grid and lets the user filter, export
' to Excel, print, delete or open a row. Each listing handler clears the grid, resets the running
' total, runs one query over the shared connection and appends a last row with "Total" in cell 2
' and the sum in cell 3. The receiptlist flag set by the listing decides which tables the Delete
' key removes from and how the Enter key maps cells into receiptentrypathoerp. Export and print
' read the grid rows as they stand, so the Total row goes out with the data rows.
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
''' <summary>
''' The focus chain for keyboard entry is account name box, entry number box, TextBox1 (user name),
''' from date, to date, then Button7; Enter on a blank box moves to the next one, and Enter on a
''' filled box moves to the grid.
''' </summary>
Public Class receiptreporthospital
    ''' <summary>
    ''' total is the running sum written into the trailing Total row; every listing handler sets it
    ''' back to 0 before it reads, so sums never carry over from one listing to the next.
    ''' </summary>
    Dim total, dis, pay, netamt As Decimal
    ' True while the grid holds the receipts Button7 lists: Delete then removes a receipt.
    Dim receiptlist As Boolean

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook, one worksheet row per grid row, below a single
    ''' header row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim app As New excel.Application
        Dim wkb As excel._Workbook = app.Workbooks.Add
        Dim wks As excel._Worksheet = Nothing

        Try
            wks = wkb.ActiveSheet
            wks.Name = "ExportedFromDatGrid"
            Dim cindex As Integer = 1
            Dim rindex As Integer = 1
            Dim check As Integer = 0

            ' The first grid row acts as a column marker: when any of its cells is orange, check
            ' becomes 1 and only the orange-marked columns are exported; with no orange cell,
            ' check stays 0 and every column is exported.
            For i As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                If (Me.DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                    check = 1
                End If
            Next

            ' rindex is 1 throughout this loop, so it writes only the header texts; cindex
            ' advances once per exported column, so the headers land in adjacent worksheet
            ' columns.
            For columnIndex As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                If (Me.DataGridView1registrationrpt.Rows(0).Cells(columnIndex).Style.BackColor = Color.Orange) Then
                    If (rindex = 1) Then
                        wks.Cells(rindex, cindex) = Me.DataGridView1registrationrpt.Columns(columnIndex).HeaderText

                    End If
                    cindex = cindex + 1
                End If
                If (check = 0) Then
                    If (rindex = 1) Then
                        wks.Cells(rindex, cindex) = Me.DataGridView1registrationrpt.Columns(columnIndex).HeaderText
                    End If

                    cindex = cindex + 1
                End If
            Next
            ' Data starts on worksheet row 2, right under the headers, and cindex restarts at
            ' column 1 for each grid row.
            cindex = 1
            rindex = rindex + 1
            For rowIndex As Integer = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                For columnIndex As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                    ' The orange test always reads row 0, not the current row, so a column is
                    ' exported or skipped as a whole, matching the header row.
                    If Me.DataGridView1registrationrpt.Rows(0).Cells(columnIndex).Style.BackColor = Color.Orange Then
                        If (Me.DataGridView1registrationrpt.Rows(rowIndex).Cells(columnIndex).Value <> Nothing) Then

                            wks.Cells(rindex, cindex) = Me.DataGridView1registrationrpt.Rows(rowIndex).Cells(columnIndex).Value.ToString()
                            cindex = cindex + 1
                        Else
                            ' A cell with no value is written as "0.00", so the worksheet has no
                            ' gaps; for example, a voucher with an empty cheque number exports
                            ' "0.00" in that column.
                            wks.Cells(rindex, cindex) = "0.00"
                            cindex = cindex + 1
                        End If
                    End If

                    If (check = 0) Then
                        If (Me.DataGridView1registrationrpt.Rows(rowIndex).Cells(columnIndex).Value <> Nothing) Then
                            wks.Cells(rindex, cindex) = Me.DataGridView1registrationrpt.Rows(rowIndex).Cells(columnIndex).Value.ToString()
                            cindex = cindex + 1
                        Else
                            wks.Cells(rindex, cindex) = "0.00"
                            cindex = cindex + 1


                        End If
                    End If
                Next
                cindex = 1
                rindex = rindex + 1
            Next
            ' The workbook is saved on the current user's desktop under a fixed file name, so each
            ' export targets the same path.
            wkb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\EXPENSES REPROT HOSPITAL.xlsx")
            MessageBox.Show("Export Successfull-> EXPENSES REPROT HOSPITAL")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure alike, so the Excel instance started for the export
            ' is always told to quit.
            app.Quit()
            wkb = Nothing
            app = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Fills the reporta table with the current grid rows for printing, then opens printshow.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' reporta is emptied first, so it holds only this grid's rows; the Total row is inserted
        ' too, because the loop covers every grid row.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1


            ' OleDb binds "?" placeholders by position, so the seven company fields must be added
            ' first, then the eleven grid cells; 7 + 11 = 18 values fill the 18 listed columns,
            ' with r15 not listed.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            For c = 0 To 10
                ' Prefixing "" turns each cell value into a string and makes an empty cell an
                ' empty string rather than a null.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(c).Value)
            Next
            cmd.ExecuteNonQuery()
        Next

        ' printshow receives the report key in its label before it is shown as a form owned by
        ' this one.
        printshow.Label1printshow.Text = "incomeexpreport"
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub

    ''' <summary>
    ''' On open, lists the vouchers dated today, taking the date from homepage's picker, and loads
    ''' the bank names for the pay-type filter.
    ''' </summary>
    Private Sub opdbillreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RichTextBox1.Hide()
        txtaccountnameexid.Select()
        txtaccountnameexid.BackColor = Color.LightGray

        DataGridView1registrationrpt.Rows.Clear()
        receiptlist = False
        total = 0
        dis = 0
        pay = 0
        netamt = 0

        ' The same date is used for both ends of the range, so only that one day matches; the date
        ' is formatted MM-dd-yyyy inside # marks as a date literal.
        cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where entrydate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", cnt)
        reader = cmd.ExecuteReader

        While reader.Read

            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
            ' Column 3 is expamount, so the Total row sums the voucher amounts; for example,
            ' vouchers of 500 and 250 give a Total row showing 750.
            total = total + reader(3)

        End While
        Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
        ' The reader is closed before cmd and reader are reused for the bank query.
        reader.Close()

        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read()
            ' The combo gets only accounts of the BANK group; Button9 treats the typed text "CASH"
            ' separately.
            cmbotherpaytype.Items.Add(reader.Item(0))
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Shows the rich text box only while the check box is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Lists the entries dated between the two pickers, both ends included.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView1registrationrpt.Rows.Clear()
        receiptlist = False
        total = 0
        dis = 0
        pay = 0
        netamt = 0
        If TypeOf Me Is expensesreporthospital Then
            ' The voucher list (expensesreporthospital) shows the vouchers of the dates.
            cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where entrydate between ? and ? order by entryno asc", cnt)
            ' The voucher branch passes the dates as parameters with the time part removed, so a
            ' whole day is matched at each end.
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                total = total + reader(3)
            End While
            Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
            reader.Close()
            Exit Sub
        End If
        ' Set before the receipt query so that Delete and Enter on these rows act on receipt data.
        receiptlist = True

        ' The receipt branch builds # date literals from the pickers in MM-dd-yyyy form instead of
        ' using parameters.
        cmd = New OleDbCommand("select recno,recdate,pateintname,recamt,disamt,balanceamt,type,ddchcardno,remarks,username,cashpay,otherpay from moneyreceiptamt where recdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "# order by recno asc", cnt)
        reader = cmd.ExecuteReader

        While reader.Read

            ' Only ten values are added, so cell 10 stays empty on receipt rows.
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
            ' The sum here is column 5, balanceamt, yet it is shown in cell 3 of the Total row;
            ' for example, balances of 100 and 250 give 350 there.
            total = total + reader(5)

        End While
        Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
        reader.Close()
        ' Moves focus to the grid so that Delete and Enter can act on a row at once.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Highlights the account name box as the active search field and dims the entry number box.
    ''' </summary>
    Private Sub txtaccountnameexid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.Click
        txtentryno.BackColor = Color.WhiteSmoke
        txtaccountnameexid.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Escape closes the form; Enter on an empty or single-space box moves on to the entry number
    ''' box.
    ''' </summary>
    Private Sub txtaccountnameexid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountnameexid.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then

            If txtaccountnameexid.Text = "" Or txtaccountnameexid.Text = " " Then

                txtaccountnameexid.BackColor = Color.AliceBlue
                txtentryno.BackColor = Color.LightGray
                txtentryno.Select()
            Else
                DataGridView1registrationrpt.Select()

            End If
        End If
    End Sub

    Private Sub txtaccountnameexid_RightToLeftChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.RightToLeftChanged

    End Sub

    ''' <summary>
    ''' Refilters on each keystroke: vouchers whose account name contains the typed text; an empty
    ''' box gives "%%", which matches every voucher with a non-null account name.
    ''' </summary>
    Private Sub txtaccountnameexid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.TextChanged

        DataGridView1registrationrpt.Rows.Clear()
        receiptlist = False
        total = 0
        dis = 0
        pay = 0
        netamt = 0

        cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where accountname like ? order by entryno asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtaccountnameexid.Text & "%")
        reader = cmd.ExecuteReader

        While reader.Read

            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))

            total = total + reader(3)

        End While
        Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
        reader.Close()
    End Sub

    ''' <summary>
    ''' Highlights the entry number box as the active search field and dims the account name box.
    ''' </summary>
    Private Sub txtmobedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.Click
        txtaccountnameexid.BackColor = Color.WhiteSmoke
        txtentryno.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Enter on an empty or single-space entry number box moves on to the user name box, TextBox1.
    ''' </summary>
    Private Sub txtmobedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtentryno.KeyDown
        If e.KeyCode = Keys.Enter Then

            If txtentryno.Text = "" Or txtentryno.Text = " " Then
                txtentryno.BackColor = Color.AliceBlue
                TextBox1.BackColor = Color.LightGray
                TextBox1.Select()
            Else
                DataGridView1registrationrpt.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refilters on each keystroke to the voucher with exactly the typed entry number.
    ''' </summary>
    Private Sub txtmobedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.TextChanged

        DataGridView1registrationrpt.Rows.Clear()
        receiptlist = False
        total = 0
        dis = 0
        pay = 0
        netamt = 0

        ' Val reads the leading number of the text, so "12a" gives 12 and an empty box gives 0,
        ' which looks up entry number 0.
        cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where entryno=" & Val(txtentryno.Text) & " order by entryno asc", cnt)
        reader = cmd.ExecuteReader

        While reader.Read

            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))

            total = total + reader(3)

        End While
        Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
        reader.Close()

    End Sub

    ''' <summary>
    ''' Repaints every row: a row with any of its first six cells selected turns gray with white
    ''' text, and all other rows go back to white with black text.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Or DataGridView1registrationrpt.Rows(i).Cells(5).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Delete removes the current row from the database and the grid; Enter opens the row in
    ''' receiptentrypathoerp for viewing.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown

        If e.KeyCode = Keys.Delete Then
            ' The prompt names cell 2 (account name), but the delete matches on cell 0 (entry
            ' number), in the table the grid was filled from.
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1registrationrpt.CurrentRow.Cells(2).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                ' A receipt is removed in two steps: first its receipttype rows by entry number,
                ' then the moneyreceiptamt row by receipt number, both keyed on cell 0.
                If receiptlist Then
                    cmd = New OleDbCommand("delete from receipttype where entryno=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()
                    cmd = New OleDbCommand("delete from moneyreceiptamt where recno=?", cnt)
                Else
                    cmd = New OleDbCommand("delete from voucherhospital where entryno=?", cnt)
                End If
                ' This parameter goes to whichever delete command the branch above created last,
                ' so it covers both the receipt and the voucher case.
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(0).Value)
                cmd.ExecuteNonQuery()
                ' The Total row keeps its earlier sum until the list is loaded again.
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' The entry form is shown with its OK button hidden, then filled from the current
            ' row's cells.
            receiptentrypathoerp.btnok.Hide()
            Me.AddOwnedForm(receiptentrypathoerp)
            receiptentrypathoerp.Show()
            receiptentrypathoerp.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
            receiptentrypathoerp.DateTimePicker1from.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            receiptentrypathoerp.txtpateintname.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            receiptentrypathoerp.cmbcashcredit.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            receiptentrypathoerp.txtamount.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            ' A voucher row has no discount (its cell 4 is the pay type, cell 5 the cheque no), so
            ' its discount is 0 and its net is the amount; a receipt row holds both in cells 4 and 5.
            receiptentrypathoerp.txtdisamt.Text = If(receiptlist, DataGridView1registrationrpt.CurrentRow.Cells(4).Value, 0)
            receiptentrypathoerp.txtnetrecamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(If(receiptlist, 5, 3)).Value
            receiptentrypathoerp.txtremarks.Text = DataGridView1registrationrpt.CurrentRow.Cells(6).Value
            receiptentrypathoerp.txtcashpay.Text = DataGridView1registrationrpt.CurrentRow.Cells(8).Value
            receiptentrypathoerp.txtotherpay.Text = DataGridView1registrationrpt.CurrentRow.Cells(9).Value
            receiptentrypathoerp.cmbbank.Text = DataGridView1registrationrpt.CurrentRow.Cells(10).Value

            ' Only a CASH entry lets the net amount be edited; any other type locks that box.
            If receiptentrypathoerp.cmbcashcredit.Text = "CASH" Then
                receiptentrypathoerp.txtnetrecamt.Enabled = True
            Else
                receiptentrypathoerp.txtnetrecamt.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the row highlighting after keyboard moves, so arrow keys update it the same way
    ''' clicks do.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Or DataGridView1registrationrpt.Rows(i).Cells(5).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enter on the from date moves to the to date, and Enter there moves to Button7, which runs
    ''' the date listing.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1to.Select()
        End If
    End Sub

    Private Sub DateTimePicker1from_RegionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.RegionChanged

    End Sub

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    Private Sub DateTimePicker1to_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button7.Select()
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter on an empty or single-space user name box moves on to the from date picker.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then

            If TextBox1.Text = "" Or TextBox1.Text = " " Then
                TextBox1.BackColor = Color.AliceBlue
                DateTimePicker1from.BackColor = Color.LightGray
                DateTimePicker1from.Select()
            Else
                DataGridView1registrationrpt.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refilters on each keystroke: vouchers whose user name contains the typed text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        DataGridView1registrationrpt.Rows.Clear()
        receiptlist = False
        total = 0
        dis = 0
        pay = 0
        netamt = 0

        cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where username like ? order by entryno asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        reader = cmd.ExecuteReader

        While reader.Read

            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))

            total = total + reader(3)

        End While
        Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
        reader.Close()
    End Sub

    ''' <summary>
    ''' Lists vouchers by how they were paid, with no date limit.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If cmbotherpaytype.Text = "CASH" Then
            DataGridView1registrationrpt.Rows.Clear()
            receiptlist = False
            total = 0
            dis = 0
            pay = 0
            netamt = 0

            ' "CASH" selects every voucher with a positive cash part, whatever its other pay type.
            cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where cashpay>0 order by entryno asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read

                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                total = total + reader(3)

            End While
            Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
            reader.Close()
        Else

            DataGridView1registrationrpt.Rows.Clear()
            receiptlist = False
            total = 0
            dis = 0
            pay = 0
            netamt = 0

            ' Any other text must equal a voucher's otherpaytype exactly; the combo is filled with
            ' BANK account names when the form loads.
            cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype from voucherhospital where otherpaytype=? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbotherpaytype.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                total = total + reader(3)

            End While
            Me.DataGridView1registrationrpt.Rows.Add("", "", "Total", total)
            reader.Close()
        End If
    End Sub
End Class
