''' <summary>
''' Lists every account from accountnameentry in a grid and works out two outstanding figures per
''' account from its opening amounts, sales, purchases, receipts, vouchers and journal entries, then
''' appends a blank row and a total row. The load handler builds the full list, while typing in the
''' grid narrows it with a name search and rebuilds the same figures row by row. Enter on a row
''' opens a single-account form, and the buttons export the grid to an Excel copy of a template or
''' write it into reporta for printing. The class fields carry per-row amounts and running totals
''' between the per-account loop and the summary that follows it.
''' </summary>
Public Class ladgeraccountproperties
    Dim opdr As Decimal
    Dim opcr As Decimal
    Dim opbalance As Decimal
    ''' <summary>
    ''' puramttotal and voucheramt hold only the current account's purchase side; each pass of the
    ''' per-account loop overwrites them before column 4 is set.
    ''' </summary>
    Dim puramttotal As Decimal
    Dim voucheramt As Decimal
    ''' <summary>
    ''' saleamttotal and receiveamttotal play the same role for the sale side and column 5.
    ''' </summary>
    Dim saleamttotal As Decimal
    Dim receiveamttotal As Decimal
    Dim balance As Integer
    Dim totop As Integer
    ''' <summary>
    ''' totdr and totc collect columns 4 and 5 over all account rows. Being Integer, each Val result
    ''' added to them is rounded to a whole number.
    ''' </summary>
    Dim totdr As Integer
    Dim totc As Integer
    Dim totb As Integer
    Dim partymob As Integer
    Dim inc As Integer = 0

    Dim request As System.Net.WebRequest

    ''' <summary>
    ''' Copies the ladgerall.xlsx template from EXPORT_FILE under the startup folder to the desktop,
    ''' opens that copy in a visible Excel instance and fills it from the grid.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Try
            ' If the copy throws, for example when the template is absent, the message is shown
            ' and the handler returns before Excel is started.
            FileCopy(Application.StartupPath & "\EXPORT_FILE\ladgerall.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "ladgerall.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim opdr, per As Decimal

        Dim app As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application()
        app.Visible = True
        app.Workbooks.Add()

        Dim wb As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "ladgerall.xlsx")
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet = wb.Worksheets(1)


        per = 0
        opdr = 0

        ' Grid rows go to sheet rows from 6 onward, leaving rows 1 to 5 to the template's header.
        ' Grid row 0 lands on row 6 and grid row 3 on row 9. Grid columns 1 to 5 map to sheet
        ' columns A to E, so the hidden idno column is not exported. The blank row and the total
        ' row are exported too, because they are already in the grid.
        Dim r As Integer = 6
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ws.Cells(r, 1).value = DataGridView1.Rows(i).Cells(1).Value
            ws.Cells(r, 2).value = DataGridView1.Rows(i).Cells(2).Value
            ws.Cells(r, 3).value = DataGridView1.Rows(i).Cells(3).Value
            ws.Cells(r, 4).value = DataGridView1.Rows(i).Cells(4).Value
            ws.Cells(r, 5).value = DataGridView1.Rows(i).Cells(5).Value
            r = r + 1

        Next


        ' The company name goes into cell B2 and the period text into B3.
        ws.Cells(2, 2).value = homepage.Labelcompany.Text

        ws.Cells(3, 2).value = homepage.DateTimePicker3to.Text & " To " & homepage.DateTimePicker3to.Text

        ' With alerts off, Excel does not prompt during the saves below. The Excel window stays
        ' open afterwards so the user can see the sheet.
        app.DisplayAlerts = False
        wb.Save()
        app.SaveWorkspace()
        MsgBox("Success To Excel Export")


    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Registering paymentreceipt as an owned form keeps it above this form and closes it when this
    ''' form closes.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    ''' <summary>
    ''' saleentry is shown the same way, as a form owned by this one.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.AddOwnedForm(saleentry)
        saleentry.Show()

    End Sub

    Private Sub ladgeraccountproperties_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    ''' <summary>
    ''' Fills the group combo and then builds the full account list with its outstanding columns and
    ''' totals. The reset below, the per-account loop and the summary steps are repeated in the
    ''' KeyPress handler for filtered lists.
    ''' </summary>
    Private Sub ladgeraccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The group box stays hidden until F3 is pressed in the grid.
        GroupBox4.Hide()
        Try
            ' The distinct account groups fill cmbgroupname, which the F3 group box brings into
            ' focus.
            cmd = New OleDb.OleDbCommand("select distinct accgroup from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbgroupname.Items.Add(reader.Item(0))
            Loop
            reader.Close()
            DataGridView1.Rows.Clear()
            txtdr.Text = 0
            txtcr.Text = 0
            txtbal.Text = 0
            puramttotal = 0
            voucheramt = 0
            saleamttotal = 0
            receiveamttotal = 0
            balance = 0
            totop = 0
            totdr = 0
            totc = 0
            totb = 0
            partymob = 0
            ' Columns 0 to 3 receive idno, accname, accgroup and mob1, sorted by name. Columns 4
            ' and 5 are filled by the loop further down.
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,mob1 from accountnameentry order by accname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            Loop
            reader.Close()
            ' For each listed account, saleentrydetail rows whose accountname matches get that
            ' account's idno as accountcode.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountcode", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                cmd.ExecuteNonQuery()
            Next

            ' For each account row, every query below is keyed on the account name in column 1.
            ' Each reader is closed before the next query reuses the reader variable.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' The amounts are Integer, so a fractional Val result is rounded: 10.5 becomes 10
                ' and 11.5 becomes 12.
                Dim openpurchasewithdr As Integer = 0
                Dim openpurchasewithcr As Integer = 0
                cmd = New OleDb.OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                ' Only oppdr is tested for DBNull. When it is null, both opening amounts stay 0.
                If IsDBNull(reader(0)) Then
                Else
                    openpurchasewithdr = Val(reader(0))
                    openpurchasewithcr = Val(reader(1))
                End If
                reader.Close()

                'sale total
                Dim totalsaleamt As Integer = 0

                ' A sum over no matching rows returns one row holding DBNull, so the total stays 0
                ' for a party with no sales.
                cmd = New OleDb.OleDbCommand("select sum(totalamt) from saleproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalsaleamt = Val(reader(0))
                End If
                reader.Close()

                Dim totalreceiveamt_in_sale As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(recamt) from moneyreceiptamt where pateintname=?", cnt)
                cmd.Parameters.AddWithValue("@pateintname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamt_in_sale = Val(reader(0))
                End If
                reader.Close()

                Dim totalreceiveamt_in_voucher As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamt_in_voucher = Val(reader(0))
                End If
                reader.Close()

                Dim totalpayamt_in_voucher As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpayamt_in_voucher = Val(reader(0))
                End If
                reader.Close()

                Dim totalreceiveamtinsale As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(paymentamt) from saleproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamtinsale = Val(reader(0))
                End If
                reader.Close()
                'end
                Dim totalpurchaseamt As Integer = 0

                cmd = New OleDb.OleDbCommand("select sum(totalamt) from purchaseproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpurchaseamt = Val(reader(0))
                End If
                reader.Close()

                'voucher paymnet side
                Dim totalvoucheramt As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalvoucheramt = Val(reader(0))
                End If
                reader.Close()

                'purchase Payment
                Dim totalpurchaseamtinvoice As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(paymentamt) from purchaseproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpurchaseamtinvoice = Val(reader(0))
                End If
                reader.Close()
                ' Column 5 is the absolute value of opening debit plus sales, minus money
                ' receipts, amounts paid at sale and journal credits. Example: 500 + 2000 = 2500,
                ' and 300 + 700 + 0 = 1000, giving 1500. If the receipts were 3000, the column
                ' would show 500, so which side is larger is not visible.
                saleamttotal = Val(openpurchasewithdr + Val(totalsaleamt))
                receiveamttotal = Val(totalreceiveamt_in_sale + totalreceiveamtinsale + totalreceiveamt_in_voucher)
                DataGridView1.Rows(i).Cells(5).Value = Math.Abs(saleamttotal - Val(receiveamttotal))
                ' Column 4 is the absolute value of opening credit plus purchases, minus hospital
                ' voucher expenses, amounts paid on purchases and journal debits. Example: 0 +
                ' 4000 against 1000 + 2500 + 0 gives 500.
                puramttotal = Val(openpurchasewithcr + Val(totalpurchaseamt))
                voucheramt = Val(totalvoucheramt + totalpurchaseamtinvoice + totalpayamt_in_voucher)
                DataGridView1.Rows(i).Cells(4).Value = Math.Abs(Val(puramttotal) - Val(voucheramt))

            Next

            ' The totals are summed before the blank and total rows are added, so those rows are
            ' not counted.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                totdr = totdr + Val(DataGridView1.Rows(i).Cells(4).Value)
                totc = totc + Val(DataGridView1.Rows(i).Cells(5).Value)
            Next
            ' A blank separator row comes first, then the total row. Its "Total :" text in column
            ' 1 is the marker that Button12 searches for and strips.
            DataGridView1.Rows.Add("")
            DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))


            ' These text boxes are later written to every reporta row as r20 to r22.
            txtdr.Text = Val(totdr)
            txtcr.Text = Val(totc)
            txtbal.Text = Val(totb)

            ' Setting Checked raises CheckedChanged only when the value actually changes. The If
            ' below hides the idno column either way.
            CheckBox1.Checked = True
            If CheckBox1.Checked Then
                DataGridView1.Columns(0).Visible = False
            Else
                DataGridView1.Columns(0).Visible = True
            End If

            ' The label counts every account in the table, not just the rows shown in the grid.
            cmd = New OleDb.OleDbCommand("select count(accname) from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label8.Text = "No Of Account :- " & reader.Item(0)
            Loop
            reader.Close()
            ' Focus moves to the grid so that typing and F3, Escape and Enter reach its key
            ' handlers.
            DataGridView1.Select()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The idno column is hidden while the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            DataGridView1.Columns(0).Visible = False
        Else
            DataGridView1.Columns(0).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Any row with a selected cell in columns 0 to 5 is painted gray with white text, and every
    ''' other row is reset to white with black text. Every row is visited on each click.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or
                DataGridView1.Rows(i).Cells(2).Selected = True Or
                DataGridView1.Rows(i).Cells(3).Selected = True Or
                DataGridView1.Rows(i).Cells(4).Selected = True Or
                DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 shows the group box and puts focus on its combo. Escape closes the form. Enter opens the
    ''' single-account form for the current row.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
            cmbgroupname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Enabled = True
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            ' The current row's name and group are copied into the single-account form before it
            ' is shown as an owned form. On the blank row or the total row, that is an empty value
            ' or "Total :".
            ladgeraccountsingleproperties.txtname.Text = DataGridView1.CurrentRow.Cells(1).Value
            ladgeraccountsingleproperties.TextBox1.Text = DataGridView1.CurrentRow.Cells(2).Value
            Me.AddOwnedForm(ladgeraccountsingleproperties)
            ladgeraccountsingleproperties.Show()
        End If
    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Control characters other than Backspace and Enter change nothing and skip the reload.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Windows.Forms.Keys.Back AndAlso Asc(e.KeyChar) <> Windows.Forms.Keys.Return Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = Windows.Forms.Keys.Back Then
            If lblsearch.Text <> "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        ElseIf Asc(e.KeyChar) <> Windows.Forms.Keys.Return Then
            lblsearch.Text = lblsearch.Text & e.KeyChar
        End If

        Try
            ' Rebuilds the grid exactly as the load handler does, but only for names that match
            ' the search text.
            DataGridView1.Rows.Clear()
            txtdr.Text = 0
            txtcr.Text = 0
            txtbal.Text = 0
            puramttotal = 0
            voucheramt = 0
            saleamttotal = 0
            receiveamttotal = 0
            balance = 0
            totop = 0
            totdr = 0
            totc = 0
            totb = 0
            partymob = 0
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,mob1 from accountnameentry where accname like ? order by accname asc", cnt)
            ' The search text is wrapped in % so that it matches anywhere in the name. Typing "r"
            ' and then "a" gives %ra%. Because it is passed as a parameter, the text is not
            ' spliced into the SQL.
            cmd.Parameters.AddWithValue("@accname", "%" & lblsearch.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            Loop
            reader.Close()

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountcode", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                cmd.ExecuteNonQuery()
            Next
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountcode", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                cmd.ExecuteNonQuery()
            Next


            ' Each account's amounts and columns 4 and 5 are computed with the same queries and
            ' formulas as in the load handler.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim openpurchasewithdr As Integer = 0
                Dim openpurchasewithcr As Integer = 0
                cmd = New OleDb.OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    openpurchasewithdr = Val(reader(0))
                    openpurchasewithcr = Val(reader(1))
                End If
                reader.Close()

                'sale total
                Dim totalsaleamt As Integer = 0

                cmd = New OleDb.OleDbCommand("select sum(totalamt) from saleproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalsaleamt = Val(reader(0))
                End If
                reader.Close()



                Dim totalreceiveamt_in_sale As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(recamt) from moneyreceiptamt where pateintname=?", cnt)
                cmd.Parameters.AddWithValue("@pateintname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamt_in_sale = Val(reader(0))
                End If
                reader.Close()

                Dim totalreceiveamtinsale As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(paymentamt) from saleproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamtinsale = Val(reader(0))
                End If
                reader.Close()

                Dim totalreceiveamt_in_voucher As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalreceiveamt_in_voucher = Val(reader(0))
                End If
                reader.Close()

                Dim totalpayamt_in_voucher As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpayamt_in_voucher = Val(reader(0))
                End If
                reader.Close()
                'end
                Dim totalpurchaseamt As Integer = 0

                cmd = New OleDb.OleDbCommand("select sum(totalamt) from purchaseproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpurchaseamt = Val(reader(0))
                End If
                reader.Close()

                'voucher paymnet side
                Dim totalvoucheramt As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
                cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalvoucheramt = Val(reader(0))
                End If
                reader.Close()

                'purchase Payment
                Dim totalpurchaseamtinvoice As Integer = 0
                cmd = New OleDb.OleDbCommand("select sum(paymentamt) from purchaseproperties where partyname=?", cnt)
                cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    totalpurchaseamtinvoice = Val(reader(0))
                End If
                reader.Close()
                saleamttotal = Val(openpurchasewithdr + Val(totalsaleamt))
                receiveamttotal = Val(totalreceiveamt_in_sale + totalreceiveamtinsale + totalreceiveamt_in_voucher)
                DataGridView1.Rows(i).Cells(5).Value = Math.Abs(Val(saleamttotal) - Val(receiveamttotal))
                puramttotal = Val(openpurchasewithcr + Val(totalpurchaseamt))
                voucheramt = Val(totalvoucheramt + totalpurchaseamtinvoice + totalpayamt_in_voucher)
                DataGridView1.Rows(i).Cells(4).Value = Math.Abs(Val(puramttotal) - Val(voucheramt))

            Next

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                totdr = totdr + Val(DataGridView1.Rows(i).Cells(4).Value)
                totc = totc + Val(DataGridView1.Rows(i).Cells(5).Value)
            Next
            DataGridView1.Rows.Add("")
            DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))


            txtdr.Text = Val(totdr)
            txtcr.Text = Val(totc)
            txtbal.Text = Val(totb)

            CheckBox1.Checked = True
            If CheckBox1.Checked Then
                DataGridView1.Columns(0).Visible = False
            Else
                DataGridView1.Columns(0).Visible = True
            End If

            ' As in the load handler, the count covers every account, whatever the filter.
            cmd = New OleDb.OleDbCommand("select count(accname) from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label8.Text = "No Of Account :- " & reader.Item(0)
            Loop
            reader.Close()
            DataGridView1.Select()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Up or Down in TextBox1 moves focus to the grid.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Up Then
            DataGridView1.Select()
        End If

        If e.KeyCode = Keys.Down Then
            DataGridView1.Select()
        End If
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub cmbgroupname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbgroupname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Removes the total rows from the grid, refills reporta with one row per remaining grid row,
    ''' and opens printshow on the groupoutstanding report.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
' After each RemoveAt the scan restarts from here. Removal shifts the indexes, and the For loop's
' upper bound was fixed when the loop began. The blank separator row is kept and is written as a
' row of empty values.
Start:
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(1).Value = "Total :" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo Start
            End If
        Next
        Try
            ' reporta is cleared first so that the print shows only this list.
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()


            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' OleDb binds the ? markers by position, so the parameters must be added in
                ' exactly this order, and their names are ignored. r7, r8, r12 and r17 are fixed
                ' to '0' and r19 to 0.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,procode,r19,r20,r21,r22) values(?,?,?,?,?,?,'0','0',?,?,?,'0',?,?,?,'0',?,?,0,?,?,?)", cnt)
                ' Company, address, mobile, GST number and state are repeated on every row for the
                ' report header.
                cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("@r4", homepage.Labelmob1.Text)
                cmd.Parameters.AddWithValue("@r5", accountwork.Labelgstno.Text)
                cmd.Parameters.AddWithValue("@r6", accountwork.Labelstate.Text)
                ' r9 and procode both hold a 1-based serial number, so the third grid row gets 3.
                cmd.Parameters.AddWithValue("@r9", CStr(i + 1))
                ' Appending "" turns an empty cell's Nothing into an empty string before it is
                ' bound.
                cmd.Parameters.AddWithValue("@r10", DataGridView1.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@r11", DataGridView1.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("@r13", DataGridView1.Rows(i).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("@r14", DataGridView1.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("@r16", DataGridView1.Rows(i).Cells(5).Value & "")
                ' The period text comes from homepage's two date pickers.
                cmd.Parameters.AddWithValue("@r18", homepage.DateTimePicker1.Text & " TO " & homepage.DateTimePicker2.Text)
                cmd.Parameters.AddWithValue("@procode", i + 1)
                ' The grand totals from the text boxes are repeated on every row.
                cmd.Parameters.AddWithValue("@r20", txtdr.Text)
                cmd.Parameters.AddWithValue("@r21", txtcr.Text)
                cmd.Parameters.AddWithValue("@r22", txtbal.Text)
                cmd.ExecuteNonQuery()
            Next

            ' printshow is told which report to display through the text of its label.
            printshow.Label1printshow.Text = "groupoutstanding"
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same row highlighting after keyboard moves, since CellClick covers only mouse
    ''' clicks.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or
                DataGridView1.Rows(i).Cells(2).Selected = True Or
                DataGridView1.Rows(i).Cells(3).Selected = True Or
                DataGridView1.Rows(i).Cells(4).Selected = True Or
                DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    ''' <summary>
    ''' The area combo opens its list as soon as it gets focus.
    ''' </summary>
    Private Sub cmbarea_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbarea.GotFocus
        cmbarea.DroppedDown = True
    End Sub


    Private Sub cmbarea_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbarea.SelectedIndexChanged

    End Sub


End Class
