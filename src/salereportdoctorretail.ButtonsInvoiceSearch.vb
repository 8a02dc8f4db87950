' Lets the user search sales invoices within a date range and export or print the listed results.
' The two search text boxes each query the saleentry table by a date range plus a substring of
' either the invoice number or the account name. Each search fills DataGridView1registrationrpt
' and the total boxes, and writes the range into Label3. Button4 exports the grid to an Excel file
' named after Label3. Button2 copies the grid into the reporta table and then opens printshow, so
' one of the searches needs to run before either. Every query goes through the shared cmd, reader
' and cnt members, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.Data
Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the running sum of netamt over the rows a search lists, rounded to two decimals after
    ''' each addition.
    ''' </summary>
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set by the searches to "from TO to"; Button4 puts this text into the exported file name.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txttotaladj As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltax As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldis As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtnetsaletotal As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Returns to the criteria panel by hiding the result groups and both grids, and puts focus on
    ''' the start date so the user can re-enter the range.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        datagrideview1itemname.Hide()
        GroupBox1.Show()
        DateTimePicker1from.Select()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub
    ''' <summary>
    ''' Button5 and Button6 open the same paymentreceipt form, differing only in the entry type and
    ''' caption they preset before showing it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Me.AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' DisplayAlerts is off, so SaveAs below replaces an existing file of the same name without
        ' asking.
        Dim excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        excel.DisplayAlerts = False
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excel.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"
            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            ' Becomes 1 if any cell in the first grid row has an orange background. Orange columns
            ' in row 0 then act as a column selection, and only those are exported. With no orange
            ' cell, every column is exported. The two branches in each loop are therefore never
            ' true for the same column. If the grid has no rows, Rows(0) throws and the Catch
            ' shows the message.
            Dim stoper As Integer = 0
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    stoper = 1
                End If
            Next
            ' Writes the header row. Example: with five columns and columns 1 and 3 orange, stoper
            ' is 1 and the sheet gets two headers, in A1 and B1; unmarked columns are skipped
            ' without using a sheet column.
            For k As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(k).Style.BackColor = Color.Orange Then

                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(k).HeaderText
                    End If
                    cellColumnIndex = cellColumnIndex + 1
                End If
                If stoper = 0 Then
                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(k).HeaderText
                    End If
                    cellColumnIndex = cellColumnIndex + 1

                End If
            Next
            cellColumnIndex = 1
            cellRowIndex = cellRowIndex + 1
            ' Data starts on sheet row 2. Selection is always read from row 0, not the current
            ' row, so every row uses the same columns as the header.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' DBNull, Nothing and values that compare equal to Nothing, such as an
                        ' empty string, are written as the text 0.00 so the exported columns stay
                        ' aligned.
                        If Not IsDBNull(DataGridView1registrationrpt.Rows(i).Cells(j).Value) AndAlso DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex = cellColumnIndex + 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex = cellColumnIndex + 1
                        End If
                    End If
                    If stoper = 0 Then
                        If Not IsDBNull(DataGridView1registrationrpt.Rows(i).Cells(j).Value) AndAlso DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex = cellColumnIndex + 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex = cellColumnIndex + 1
                        End If
                    End If
                Next
                cellColumnIndex = 1
                cellRowIndex = cellRowIndex + 1
            Next
            ' The name comes from Label3, so it reflects the date range of the last search, e.g.
            ' SALE_REPORT-<from> TO <to>.xlsx on the desktop.
            workbook.SaveAs(Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) + "\" + "SALE_REPORT-" + Label3.Text & ".xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs even when the export fails, closing the workbook without saving and quitting
            ' the Excel instance started above.
            workbook.Close(False)
            excel.Quit()
            workbook = Nothing
            excel = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Re-runs purchaseiteminfo and billinfo on every key release in the grid, so arrow-key moves
    ''' between rows also trigger them.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Call purchaseiteminfo()
        billinfo()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Emptying reporta first means printshow only sees the rows inserted below for this
        ' report.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' OleDb binds the ? markers by position, so the order of the AddWithValue calls
            ' decides the column each value lands in; the @ names are not used for matching. The
            ' ordering is per grid row, while the company, range and net total are repeated on
            ' every row. Concatenating with an empty string turns each cell value into text.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@r1", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r2", accountwork.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("@r3", DateTimePicker1from.Text)
            cmd.Parameters.AddWithValue("@r4", DateTimePicker1to.Text)
            cmd.Parameters.AddWithValue("@r5", "" & DataGridView1registrationrpt.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("@r6", "" & DataGridView1registrationrpt.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@r7", "" & DataGridView1registrationrpt.Rows(i).Cells(5).Value)
            ' Joins the account name with the combined address cell, e.g. "NAME, ADDR1, ADDR2".
            cmd.Parameters.AddWithValue("@r8", "" & DataGridView1registrationrpt.Rows(i).Cells(2).Value & ", " & DataGridView1registrationrpt.Rows(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("@r9", "" & DataGridView1registrationrpt.Rows(i).Cells(7).Value)
            ' Cell 5 holds netamt in the search results and is stored in both r7 and r10.
            cmd.Parameters.AddWithValue("@r10", "" & DataGridView1registrationrpt.Rows(i).Cells(5).Value)
            cmd.Parameters.AddWithValue("@r11", txtnetsaletotal.Text)
            cmd.Parameters.AddWithValue("@r12", "" & 0)
            cmd.Parameters.AddWithValue("@r13", "" & DataGridView1registrationrpt.Rows(i).Cells(11).Value)
            cmd.Parameters.AddWithValue("@r14", "" & DataGridView1registrationrpt.Rows(i).Cells(21).Value)
            cmd.ExecuteNonQuery()
        Next
        printshow.Label1printshow.Text = cmbinvformat.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    ''' <summary>
    ''' Each keystroke re-runs the whole search, filtering on invoice numbers that contain the typed
    ''' text anywhere.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Dates are formatted month-first inside # delimiters as Access date literals. Without
            ' a time part, BETWEEN includes both end dates. The grid columns receive invdate,
            ' invno, accountname, address1 and address2 joined with ", ", mobileno, netamt,
            ' invnotes, drname and entryno, in that order.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno" & " " & "from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@invno", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                ' Adds netamt to the running total and rounds after each row. Example: netamt 10.5
                ' then 20.25 gives 10.5, then 30.75.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' Uses the same filter as the listing so the totals match the listed invoices. SUM
            ' returns a single row, and it is null when nothing matches.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt)" & " " & "from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ?", cnt)
            cmd.Parameters.AddWithValue("@invno", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' A null first sum means no invoice matched, so every total is shown as 0.
                ' Otherwise each remaining sum is rounded to two decimals and replaced by 0 if it
                ' is null on its own.
                If IsDBNull(reader.Item(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader.Item(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader.Item(1)), 0, Math.Round(reader.Item(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader.Item(2)), 0, Math.Round(reader.Item(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader.Item(3)), 0, Math.Round(reader.Item(3), 2))
                End If
            End While
            reader.Close()
            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text
        Catch ex As Exception
            ' Closes a reader left open by the failure so later commands on the shared connection
            ' can open their own.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same search as TextBox2_TextChanged, but it filters on account names containing the typed
    ''' text, and both queries use that condition.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno" & " " & "from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt)" & " " & "from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", cnt)
            cmd.Parameters.AddWithValue("@accountname", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader.Item(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader.Item(1)), 0, Math.Round(reader.Item(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader.Item(2)), 0, Math.Round(reader.Item(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader.Item(3)), 0, Math.Round(reader.Item(3), 2))
                End If
            End While
            reader.Close()
            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
