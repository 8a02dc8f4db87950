' Builds a vegetable sales report for a date range, either for every party, for one party or for
' one van. It reads the purchase, sale header and sale detail tables through the shared cmd,
' reader and cnt objects, fills three grids and sums charges into text boxes. The name box drives
' a live suggestion grid whose chosen row feeds the party-wise report, and the van combo, filled
' on load, drives the van-wise report. Both report paths end by fetching each line's bill notes
' and adding up amount and discount. Printing copies the detail grid into the reporta table,
' export writes it to an Excel workbook, and Return on a grid row reopens that sale in the
' salevegetable form.
Imports System.Data.OleDb
Public Class salereportitemwiseveg
    ''' <summary>
    ''' Party-wise report. All totals and grids are cleared first, so a failed query leaves zeros
    ''' rather than the previous run's figures. It then fills the grids for the chosen party, or for
    ''' every party when the name box holds "ALL", and finishes with per-row totals and the net
    ''' amount.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtamt.Text = 0
        txtfareamt.Text = 0
        txtcarringcharge.Text = 0
        txtnetamt.Text = 0
        txttotalcharge.Text = 0
        datagrideview1purchase.Rows.Clear()
        DataGridView1registrationrpt.Rows.Clear()
        DataGridView1itemdetailw.Rows.Clear()
        txttotallabour.Text = 0
        txtdisamt.Text = 0
        ' Only the ALL branch fills the item-wise weight grid; the single-party branch leaves it
        ' empty after the clear above.
        If txtname.Text = "ALL" Then
            Try
                ' Dates go into Access # literals in month-first form, and ToString drops the time
                ' part, so whole days are compared. BETWEEN includes both ends, so equal start and
                ' end pickers return that single day.
                cmd = New OleDbCommand("select productname,batchno,accountname,vanno,entrydate,qty,weight,purrate,amount from purchasegreenveg where entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc ", cnt)
                reader = cmd.ExecuteReader

                While reader.Read

                    ' Only productname, batchno, accountname, vanno, entrydate and qty are placed
                    ' in the grid. Appending " " turns the date into text before it is stored.
                    datagrideview1purchase.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4) & " ", reader.Item(5))
                End While
                reader.Close()



                ' Rows come sorted by product, so lines of the same item sit together. This column
                ' order fixes the grid cell indexes used later: 10 totalamtmid, 11 netamt, 12
                ' entryno, 19 disamt.
                cmd = New OleDbCommand("select sd.productname,sd.batchno,sd.trademark,sd.carry,sd.qty,sd.weight,sd.salerate,sd.charge,sd.amount,sd.labouramt,sd.totalamtmid,sd.netamt,sd.entryno,sd.entrydate,sd.accountname,sd.username,sd.disamt from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# order by sd.productname asc ", cnt)
                reader = cmd.ExecuteReader

                While reader.Read

                    ' The three zeros fill cells 16 to 18 as placeholders. Cell 18 is overwritten
                    ' with the bill notes in the loop after the If, and disamt lands in cell 19.
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), 0, 0, 0, reader.Item(16))
                End While
                reader.Close()
                DataGridView1itemdetailw.Rows.Clear()
                ' Each product sold in the range is listed once with weight 0, and the loop below
                ' replaces the 0 with that product's summed weight.
                cmd = New OleDbCommand("select distinct sd.productname from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1itemdetailw.Rows.Add(reader.Item(0), 0)
                End While
                reader.Close()
                Dim j As Integer
                ' One sum query runs per product row, with the product name bound through the ?
                ' parameter. & "" turns a null cell into an empty string instead of passing
                ' Nothing.
                For j = 0 To DataGridView1itemdetailw.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(weight) from salegreenvegdetails sd where sd.productname=? and sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1itemdetailw.Rows.Item(j).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The product was taken from the same table and range, so the sum has at
                        ' least one matching row to add up.
                        DataGridView1itemdetailw.Rows.Item(j).Cells(1).Value = reader.Item(0)
                    End While
                    reader.Close()
                Next

                ' Charges are summed from the sale header table, not from the detail lines, so
                ' each bill's charges count once however many lines it has.
                cmd = New OleDbCommand("select sum(carringamt),sum(fareamt),sum(transportamt),sum(gaddiamt),sum(otheramt) from salegreenveg where entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' When no bill falls in the range the sums are null, and & "" leaves the box
                    ' empty; later Val reads that empty text as 0.
                    txtcarringcharge.Text = reader.Item(0) & ""

                    txtfareamt.Text = reader.Item(1) & ""

                    ' Transport, gaddi and other charges are folded into one total. Val on each
                    ' null-safe string makes a missing sum count as 0, so 150, null and 20 give
                    ' 170.
                    txttotalcharge.Text = Val(reader.Item(2) & "") + Val(reader.Item(3) & "") + Val(reader.Item(4) & "")

                End While
                reader.Close()

                ' Labour is taken from the detail lines, where labouramt is stored per line.
                cmd = New OleDbCommand("select sum(sd.labouramt) from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    txttotallabour.Text = reader.Item(0) & ""

                End While
                reader.Close()

            Catch ex As Exception
                ' reader is shared across every method, so an exception between ExecuteReader and
                ' Close would leave it open. That could make the next command on the same
                ' connection fail, so it is closed here before the code after the Try keeps
                ' querying.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()

                MsgBox(ex.Message)
            End Try
            ' Runs whether or not the queries succeeded, so the print header always carries the
            ' name box text.
            txtaccountnameprint.Text = txtname.Text
        Else


            Try
                ' Uses the same date filter plus the party name as a positional parameter. Unlike
                ' the ALL branch, these purchases are ordered by product.
                cmd = New OleDbCommand("select productname,batchno,accountname,vanno,entrydate,qty,weight,purrate,amount from purchasegreenveg where entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and accountname=? order by productname asc ", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader

                While reader.Read

                    datagrideview1purchase.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4) & " ", reader.Item(5))
                End While
                reader.Close()


                ' Detail lines are restricted to the party but keep the ALL branch's column
                ' layout, so later cell indexes stay valid.
                cmd = New OleDbCommand("select sd.productname,sd.batchno,sd.trademark,sd.carry,sd.qty,sd.weight,sd.salerate,sd.charge,sd.amount,sd.labouramt,sd.totalamtmid,sd.netamt,sd.entryno,sd.entrydate,sd.accountname,sd.username,sd.disamt from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=? order by sd.productname asc ", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), 0, 0, 0, reader.Item(16))
                End While
                reader.Close()

                ' Sums header charges for the chosen party only, with the same null handling as
                ' the ALL branch.
                cmd = New OleDbCommand("select sum(carringamt),sum(fareamt),sum(transportamt),sum(gaddiamt),sum(otheramt) from salegreenveg where entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtcarringcharge.Text = reader.Item(0) & ""

                    txtfareamt.Text = reader.Item(1) & ""

                    txttotalcharge.Text = Val(reader.Item(2) & "") + Val(reader.Item(3) & "") + Val(reader.Item(4) & "")

                End While
                reader.Close()

                ' Party-limited labour total. The ? is bound by position even though it follows
                ' the literal dates.
                cmd = New OleDbCommand("select sum(sd.labouramt) from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#  and sd.accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txttotallabour.Text = reader.Item(0) & ""
                End While
                reader.Close()


            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()

                MsgBox(ex.Message)
            End Try
            txtaccountnameprint.Text = txtname.Text
        End If

        ' Runs after either branch, even after a caught error, over whatever rows were loaded.
        ' Each row adds its totalamtmid (cell 10) to the amount and its disamt (cell 19) to the
        ' discount.
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1registrationrpt.Rows.Item(i).Cells(10).Value)
            ' Bill notes live on the sale header, so each detail line fetches them by the entry
            ' number in cell 12. Val turns a blank cell into 0, and cell 18 keeps its 0
            ' placeholder when no bill is read.
            cmd = New OleDbCommand("select billnotes from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.Rows.Item(i).Cells(12).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1registrationrpt.Rows.Item(i).Cells(18).Value = reader.Item(0)


            End While
            reader.Close()
            ' The discount total is kept apart and is not part of the net amount below.
            txtdisamt.Text = Val(txtdisamt.Text) + Val(DataGridView1registrationrpt.Rows.Item(i).Cells(19).Value)
        Next

        ' Net adds line totals, labour and every charge. For example, amount 1000, labour 50, fare
        ' 30, carrying 20 and other charges 170 give 1270.
        txtnetamt.Text = Val(txtamt.Text) + Val(txttotallabour.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text) + Val(txttotalcharge.Text)
        ' Hides the suggestion grid that typing in the name box showed, including the re-show
        ' caused when a suggestion is copied back into that box.
        DataGridView2accountname.Hide()
    End Sub

    ''' <summary>
    ''' Hides the suggestion list and fills the van combo with each distinct van number from
    ''' purchases, the value the van-wise report filters on.
    ''' </summary>
    Private Sub purandsaleitemwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2accountname.Hide()
        Try
            cmd = New OleDbCommand("select distinct vanno from purchasegreenveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbvanno.Items.Add(reader.Item(0))
            End While
            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        ' Down arrow moves focus into the suggestion grid so a row can be picked with the
        ' keyboard.
        If e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If


        If e.KeyCode = Keys.Return Then
            ' Return takes the current suggestion's name and address and expects the grid to have
            ' a current row. Setting txtname.Text fires TextChanged, which refreshes the list with
            ' the chosen name; focus then moves to the report button.
            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            txtaddress1.Text = DataGridView2accountname.CurrentRow.Cells(1).Value

            Button2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Dim ans As Integer
            ' Escape asks before closing the whole form.
            ans = MsgBox("DO YOU WANT TO CLOSE", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If ans = vbYes Then
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each change to the name box reruns a LIKE search with % on both sides, so typing ab lists
    ''' every account name containing ab anywhere. The literal 0 fills the third grid column.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

        DataGridView2accountname.Show()
        Try
            ' Cleared before the read so results from the previous keystroke do not pile up.
            DataGridView2accountname.Rows.Clear()

            cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from salegreenveg where accountname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Return here does the same pick as Return in the name box: it copies name and address from
    ''' the current row and moves focus to the report button.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Return Then
            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            txtaddress1.Text = DataGridView2accountname.CurrentRow.Cells(1).Value

            Button2.Select()

        Else
        End If
    End Sub
    ''' <summary>
    ''' Printing works from the detail grid, so an empty grid means the report has not been shown
    ''' yet and nothing is printed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1registrationrpt.Rows.Count = 0 Then
            MsgBox("<-- Please Show Report Then Print -->")

        Else
            Dim ans As Integer
            ans = MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If ans = vbYes Then
                billprintshow()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the reporta table from the detail grid and then opens the print form. One row is
    ''' inserted per grid line, with report-wide values (company, party, date range, totals)
    ''' repeated on every row alongside that line's own fields.
    ''' </summary>
    Sub billprintshow()

        ' Deleting every row first means each print holds only this run's lines.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim aa, bb, cc As String
        Dim dd, ee, ff As String
        Dim z As Integer
        For z = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Looks up the product's hsncode, unit, company, pack and barcode by name; if several
            ' rows match, the last one read is kept.
            cmd = New OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read
                cc = reader(0)
                bb = reader(1)
                ff = reader(2)
                ee = reader(3)
                aa = reader(4)

            Loop
            reader.Close()
            ' OleDb binds ? by position, not by name. The 27 AddWithValue calls below fill r1–r14,
            ' r16–r18, r20 and r24–r32 in that order. Adding or removing a column here means
            ' moving the matching call too.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'',?,'','','',?,?,?,?,?,?,?,?,?)", cnt)
            ' Company name and address come from the accountwork form's labels, and the address
            ' label is bound twice, filling r2 and r3.
            cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", txtaccountnameprint.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            ' The date range is stored as the pickers' displayed text, so it prints in the
            ' pickers' own format rather than MM-dd-yyyy.
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text & " To " & DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(1).Value & "")
            ' z + 1 gives a serial number in r8 starting at 1 for the first grid line.
            cmd.Parameters.AddWithValue("?", z + 1 & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(5).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(8).Value & "")
            ' Net amount goes to r18 and carrying to r20. These and the charges and fare that
            ' follow are report-wide totals repeated on every inserted row.
            cmd.Parameters.AddWithValue("?", txtnetamt.Text)
            cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
            cmd.Parameters.AddWithValue("?", txttotalcharge.Text)
            cmd.Parameters.AddWithValue("?", txtfareamt.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(9).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(11).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(14).Value & "")
            ' The other-charges total is bound again here for r29, so it appears in both r24 and
            ' r29.
            cmd.Parameters.AddWithValue("?", txttotalcharge.Text)
            ' Bill notes fetched during the report (cell 18) go to r30 and the line discount to
            ' r31. Cell 7 is bound again for r32, so the charge appears in r16 and r32.
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(18).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(19).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(z).Cells(7).Value & "")
            cmd.ExecuteNonQuery()

        Next
        ' The label is set before Show, so the value is already in place when the print form
        ' appears.
        printshow.Label1printshow.Text = "salereportitemwiseveg"
        ' Makes printshow an owned form, so it stays above this form and is closed along with it.
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub
    ''' <summary>
    ''' Exports the detail grid to an Excel workbook through Office interop. If any first-row cell
    ''' has an orange back colour, only the columns whose first-row cell is orange are exported;
    ''' otherwise every column is. For example, orange on columns 0, 5 and 8 gives a three-column
    ''' sheet.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim excelapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim excelbook As Microsoft.Office.Interop.Excel._Workbook = excelapp.Workbooks.Add
        Dim excelsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            excelsheet = excelbook.ActiveSheet
            excelsheet.Name = "ExportedFromDatGrid"
            Dim row As Integer = 1
            Dim col As Integer = 1
            Dim k As Integer = 0

            ' k becomes 1 if at least one first-row cell is orange. It switches the loops below
            ' between exporting selected columns and exporting all of them.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    k = 1
                End If
            Next i
            ' Writes headers into sheet row 1. When k is 0 no cell is orange, so only the second
            ' If fires and every header is written once, in order.
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If row = 1 Then
                        excelsheet.Cells(row, col) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    col += 1
                End If
                If k = 0 Then
                    If row = 1 Then
                        excelsheet.Cells(row, col) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    col += 1
                End If
            Next j
            ' Data starts at sheet row 2, and col resets to 1 for each grid row.
            col = 1
            row += 1
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Column selection follows the first grid row's colours, not the current
                    ' row's, so every exported row has the same columns as the header.
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            excelsheet.Cells(row, col) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            ' Empty cells are written as the text 0.00, so the sheet has no blank
                            ' cells in the exported columns.
                            excelsheet.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If

                    If k = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            excelsheet.Cells(row, col) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            excelsheet.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If
                Next j
                col = 1
                row += 1
            Next i

            ' Saves the workbook as SALE_REPORT.xlsx on the user's desktop.
            excelbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\SALE_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")
        Catch ex As Exception

            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs in Finally, so Excel is closed whether the export succeeded or failed.
            excelapp.Quit()
            excelbook = Nothing
            excelapp = Nothing
        End Try
    End Sub
    Private Sub datagrideview1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrideview1purchase.CellContentClick

    End Sub
    ''' <summary>
    ''' Escape asks and returns focus to the name box. Return opens, in the salevegetable form, the
    ''' bill whose entry number is in the current row's cell 16.
    ''' </summary>
    Private Sub datagrideview1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datagrideview1purchase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim ans As Integer
            ans = MsgBox("DO YOU WANT TO BACK", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If ans = vbYes Then


                txtname.Select()
            End If

        End If

        If e.KeyCode = Keys.Return Then
            Try

                Dim ds As New DataSet
                Dim query As String
                ' Val turns a blank cell into 0, and the number is placed directly into the query
                ' text.
                query = "select * from salegreenveg where entryno=" & Val(datagrideview1purchase.CurrentRow.Cells(16).Value) & ""
                Dim adp As New OleDbDataAdapter(query, cnt)
                Dim builder As New OleDbCommandBuilder(adp)
                ' The select * column order fixes the Rows(0)(n) positions below, which map
                ' positions 0 to 13 onto the sale form's fields in that order. When no bill
                ' matches, Rows(0) throws and the Catch shows the message.
                adp.Fill(ds, "salegreenveg")

                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)

                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                salevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
                salevegetable.txtname.Text = ds.Tables(0).Rows(0)(2)
                salevegetable.txtmobno.Text = ds.Tables(0).Rows(0)(3)
                salevegetable.txtaddress1.Text = ds.Tables(0).Rows(0)(4)
                salevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0)(5)
                salevegetable.txtvanno.Text = ds.Tables(0).Rows(0)(6)
                salevegetable.txttransportname.Text = ds.Tables(0).Rows(0)(7)
                salevegetable.ComboBox1.Text = ds.Tables(0).Rows(0)(8)
                salevegetable.cmbrefby.Text = ds.Tables(0).Rows(0)(9)


                salevegetable.txtamt.Text = ds.Tables(0).Rows(0)(10)
                salevegetable.txtdis.Text = ds.Tables(0).Rows(0)(11)
                salevegetable.txttax.Text = ds.Tables(0).Rows(0)(12)
                salevegetable.txtnetamt.Text = ds.Tables(0).Rows(0)(13)


                ' The sale form's line grid is cleared and refilled with the first 16 columns of
                ' every detail line of that bill.
                salevegetable.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(datagrideview1purchase.CurrentRow.Cells(16).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    salevegetable.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15))

                End While
                reader.Close()

                ' After the fields are filled the form is shown; Button5 is then hidden, rounding
                ' is ticked and btndel is shown for the reopened bill.
                Me.AddOwnedForm(salevegetable)
                salevegetable.Show()
                salevegetable.Button5.Hide()
                salevegetable.chkroundedoff.Checked = True
                salevegetable.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Van-wise report. It follows the party-wise flow, but every query filters on the van chosen
    ''' in the combo, the item-wise weight grid is always filled, and the print header shows the van
    ''' number.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            txtamt.Text = 0
            txtfareamt.Text = 0
            txtcarringcharge.Text = 0
            txtnetamt.Text = 0
            txttotallabour.Text = 0
            txttotalcharge.Text = 0
            datagrideview1purchase.Rows.Clear()
            DataGridView1registrationrpt.Rows.Clear()
            txtdisamt.Text = 0
            cmd = New OleDbCommand("select productname,batchno,accountname,vanno,entrydate,qty,weight,purrate,amount from purchasegreenveg where entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and vanno=? order by entrydate asc ", cnt)
            cmd.Parameters.AddWithValue("?", cmbvanno.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                datagrideview1purchase.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4) & " ", reader.Item(5))
            End While
            reader.Close()


            ' In this query vanno is selected twice, so both Vanno columns (16, 17) show the
            ' detail vanno. DISTINCT
            ' merges detail lines that are identical in every selected field into one row.
            cmd = New OleDbCommand("select distinct sd.productname,sd.batchno,sd.trademark,sd.carry,sd.qty,sd.weight,sd.salerate,sd.charge,sd.amount,sd.labouramt,sd.totalamtmid,sd.netamt,sd.entryno,sd.entrydate,sd.accountname,sd.username,sd.vanno,sd.vanno,sd.disamt from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.vanno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbvanno.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' Cells 16 and 17 receive the two vanno values, cell 18 the 0 later replaced by
                ' notes, and cell 19 the discount, so cell indexes match the party-wise rows.
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), reader.Item(16), reader.Item(17), 0, reader.Item(18))
            End While
            reader.Close()
            DataGridView1itemdetailw.Rows.Clear()
            ' Lists the distinct products for this van, each starting at weight 0; the loop below
            ' fills in the weights.
            cmd = New OleDbCommand("select distinct sd.productname from salegreenvegdetails sd where sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.vanno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbvanno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1itemdetailw.Rows.Add(reader.Item(0), 0)
            End While
            reader.Close()
            Dim j As Integer
            For j = 0 To DataGridView1itemdetailw.Rows.Count - 1
                ' Parameters bind by position, so the product is added first and the van second,
                ' matching the order of the ? marks.
                cmd = New OleDbCommand("select sum(weight) from salegreenvegdetails sd where sd.productname=? and sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.vanno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1itemdetailw.Rows.Item(j).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1itemdetailw.Rows.Item(j).Cells(1).Value = reader.Item(0)
                End While
                reader.Close()
            Next

            ' The subquery picks each bill with at least one line on this van, and the outer date
            ' filter applies to the bill itself. A bill with lines on two vans contributes its
            ' full charges to each van's report.
            cmd = New OleDbCommand("select sum(s.carringamt),sum(s.fareamt),sum(transportamt),sum(gaddiamt),sum(otheramt) from salegreenveg s where s.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and s.entryno in (select sd.entryno from salegreenvegdetails sd where sd.vanno=?)", cnt)
            cmd.Parameters.AddWithValue("?", cmbvanno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtcarringcharge.Text = reader.Item(0) & ""

                txtfareamt.Text = reader.Item(1) & ""

                txttotalcharge.Text = Val(reader.Item(2) & "") + Val(reader.Item(3) & "") + Val(reader.Item(4) & "")

            End While
            reader.Close()

            ' Labour is summed over this van's detail lines that join to a bill by entry number,
            ' within the lines' date range.
            cmd = New OleDbCommand("select sum(sd.labouramt) from salegreenveg s,salegreenvegdetails sd where sd.entryno=s.entryno and sd.entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.vanno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbvanno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txttotallabour.Text = reader.Item(0) & ""

            End While
            reader.Close()

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()

            MsgBox(ex.Message)
        End Try
        ' Runs even after a caught error, and uses the van number as the printed account name.
        txtaccountnameprint.Text = cmbvanno.Text

        Dim i As Integer
        ' Same per-row pass as the party-wise report, except the amount adds netamt (cell 11)
        ' rather than totalamtmid (cell 10).
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1registrationrpt.Rows.Item(i).Cells(11).Value)
            cmd = New OleDbCommand("select billnotes from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.Rows.Item(i).Cells(12).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1registrationrpt.Rows.Item(i).Cells(18).Value = reader.Item(0)


            End While
            reader.Close()
            txtdisamt.Text = Val(txtdisamt.Text) + Val(DataGridView1registrationrpt.Rows.Item(i).Cells(19).Value)
        Next

        ' Net here is amount plus fare plus carrying only; labour and other charges are shown but
        ' not added, so 1000, 30 and 20 give 1050.
        txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
        DataGridView2accountname.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the clicked line's bill notes, taken from cell 18.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        txtnotest.Text = DataGridView1registrationrpt.CurrentRow.Cells(18).Value
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape asks and returns focus to the name box. Return opens the bill by the entry number in
    ''' cell 12, this grid's sd.entryno column, using the same loading steps as the purchase grid.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim ans As Integer
            ans = MsgBox("DO YOU WANT TO BACK", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If ans = vbYes Then


                txtname.Select()
            End If

        End If

        If e.KeyCode = Keys.Return Then
            Try

                Dim ds As New DataSet
                Dim query As String
                ' Val makes a blank entry number 0. If no bill is found, Rows(0) throws and the
                ' Catch reports the error.
                query = "select * from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & ""
                Dim adp As New OleDbDataAdapter(query, cnt)
                Dim builder As New OleDbCommandBuilder(adp)
                adp.Fill(ds, "salegreenveg")

                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)

                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                salevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
                salevegetable.txtname.Text = ds.Tables(0).Rows(0)(2)
                salevegetable.txtmobno.Text = ds.Tables(0).Rows(0)(3)
                salevegetable.txtaddress1.Text = ds.Tables(0).Rows(0)(4)
                salevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0)(5)
                salevegetable.txtvanno.Text = ds.Tables(0).Rows(0)(6)
                salevegetable.txttransportname.Text = ds.Tables(0).Rows(0)(7)
                salevegetable.ComboBox1.Text = ds.Tables(0).Rows(0)(8)
                salevegetable.cmbrefby.Text = ds.Tables(0).Rows(0)(9)


                salevegetable.txtamt.Text = ds.Tables(0).Rows(0)(10)
                salevegetable.txtdis.Text = ds.Tables(0).Rows(0)(11)
                salevegetable.txttax.Text = ds.Tables(0).Rows(0)(12)
                salevegetable.txtnetamt.Text = ds.Tables(0).Rows(0)(13)


                salevegetable.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    salevegetable.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15))

                End While
                reader.Close()

                Me.AddOwnedForm(salevegetable)
                salevegetable.Show()
                salevegetable.Button5.Hide()
                salevegetable.chkroundedoff.Checked = True
                salevegetable.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Escape on the start-date picker asks and then closes the form.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim ans As Integer
            ans = MsgBox("DO YOU WANT TO BACK", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If ans = vbYes Then

                Me.Close()
            End If
        End If
    End Sub
    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    ''' <summary>
    ''' KeyUp keeps the notes box in step when arrow keys move the current row. The Nothing check
    ''' covers a grid with no current row.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        If DataGridView1registrationrpt.CurrentRow IsNot Nothing Then
            txtnotest.Text = DataGridView1registrationrpt.CurrentRow.Cells(18).Value
        End If

    End Sub
End Class
