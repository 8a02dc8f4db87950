' Produces a wholesale sales report for a date range: two text-box filters (invoice number or
' account name) reload the grid and the total boxes from saleentrywho, Button4 exports the grid to
' an Excel workbook on the desktop, and Button2 copies the grid and totals into reporta before
' opening the print form. The handlers share the form-level cmd, reader and cnt objects, so each
' reader is closed before the next command runs. Label3 holds the date-range text written by a
' successful filter, and both the export file name and the print rows read it, so a filter should
' run before exporting or printing.
Imports System.Data.OleDb

Partial Public Class salereportwholsale
    Inherits System.Windows.Forms.Form

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, which moves focus to the next control in tab order.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Returns the form to its date-selection state by hiding the result groups and grids, showing
    ''' GroupBox1 and putting focus on the start-date picker.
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
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button5 and Button6 share the same paymentreceipt form and differ only in the entry type
        ' and caption they preset before showing it.
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        ' As an owned form, it stays in front of this form and is minimized and closed together
        ' with it.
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
        Dim xlapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        xlapp.DisplayAlerts = False
        Dim xlbok As Microsoft.Office.Interop.Excel._Workbook = xlapp.Workbooks.Add(Type.Missing)
        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            Dim i As Integer
            xlsheet = xlbok.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"

            Dim rowIndex As Integer = 1
            Dim colIndex As Integer = 1
            ' This becomes 1 if any cell in the first grid row is orange. In that case only the
            ' orange columns are exported; otherwise every column is exported. For example, with
            ' five columns where only columns 1 and 3 are orange in row 0, the sheet gets two
            ' columns.
            Dim colcount As Integer = 0
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    colcount = 1
                End If
            Next
            'write columns name
            For c = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    If (rowIndex = 1) Then
                        xlsheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
                ' This branch runs only when no orange marker was found, so it writes every header
                ' and never adds to the orange branch.
                If (colcount = 0) Then
                    If (rowIndex = 1) Then
                        xlsheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
            Next

            'write row
            colIndex = 1
            ' Headers fill sheet row 1, and data starts at row 2. colIndex restarts at 1 for each
            ' grid row.
            rowIndex += 1
            For r = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For c = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Column selection always reads row 0's colour, so every row exports the same
                    ' set of columns as the header.
                    If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then
                            xlsheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            ' A cell that the comparison treats as Nothing is written as "0.00",
                            ' so the sheet has no blank cells.
                            xlsheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                    If (colcount = 0) Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then
                            xlsheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xlsheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next
            ' The file is saved to the desktop under a name built from the date-range text in
            ' Label3.
            xlbok.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\SALE_REPORT-" + Label3.Text + ".xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The workbook is closed without saving and Quit runs on success and on failure, so
            ' Excel is always closed when the export ends.
            xlbok.Close(False)
            xlapp.Quit()
            xlbok = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        ' When the checkbox is clear, a row is painted gray with white text if any of its first
        ' five cells is selected. All other rows are reset to white with black text.
        If chkerrorhighlight.Checked = False Then
            For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(j).Cells(0).Selected Or DataGridView1registrationrpt.Rows(j).Cells(1).Selected Or DataGridView1registrationrpt.Rows(j).Cells(2).Selected Or DataGridView1registrationrpt.Rows(j).Cells(3).Selected Or DataGridView1registrationrpt.Rows(j).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
        End If
        ' These two calls run on every key release, whether or not the highlighting ran.
        purchaseiteminfo()
        billinfo()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' reporta is emptied first, so it holds only the current grid after this handler runs.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' The 30 values must stay in the same order as r1 to r30: three company header labels,
            ' grid cells 0 to 7, the date range, fifteen total boxes, then grid cells 12 to 14.
            Dim values() As Object = {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, DataGridView1registrationrpt.Rows(j).Cells(0).Value, DataGridView1registrationrpt.Rows(j).Cells(1).Value, DataGridView1registrationrpt.Rows(j).Cells(2).Value, DataGridView1registrationrpt.Rows(j).Cells(3).Value, DataGridView1registrationrpt.Rows(j).Cells(4).Value, DataGridView1registrationrpt.Rows(j).Cells(5).Value, DataGridView1registrationrpt.Rows(j).Cells(6).Value, DataGridView1registrationrpt.Rows(j).Cells(7).Value, Label3.Text, txttotalamt.Text, txttotaldis.Text, txttotaltax.Text, txttotaladj.Text, txtfrieght.Text, txtround.Text, txtcramt.Text, txtcnamt.Text, txtcndisamt.Text, txtcntaxamt.Text, txtcnadjamt.Text, txtcnfrieght.Text, txtcnround.Text, txtcnnetamt.Text, txtnetsaletotal.Text, DataGridView1registrationrpt.Rows(j).Cells(12).Value, DataGridView1registrationrpt.Rows(j).Cells(13).Value, DataGridView1registrationrpt.Rows(j).Cells(14).Value}
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r15,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For Each value In values
                ' OleDb binds "?" parameters by position, not by name. Prefixing "" makes every
                ' value a string, and Nothing becomes an empty string.
                cmd.Parameters.AddWithValue("?", "" & value)
            Next
            cmd.ExecuteNonQuery()
        Next
        'printing
        cmd = New OleDbCommand("select owneremailid from emailsetup", cnt)
        reader = cmd.ExecuteReader
        ' If emailsetup has several rows, the last owneremailid read stays in the receiver box.
        While reader.Read
            printshow.txtmailidreceiver.Text = reader.Item(0)
        End While
        reader.Close()
        printshow.lblemailsendname.Text = "SALEREPORT(w)_" + accountwork.Labelcompany.Text
        ' This label tells printshow which report is being printed.
        printshow.Label1printshow.Text = "salereportbillwise"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ' The running total is reset to 0 before reloading, so it reflects only the rows
            ' returned by this query.
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Runs on every keystroke. Dates are written month-first inside # delimiters, and
            ' BETWEEN includes both end dates. The typed text matches anywhere in invno.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' address1 and address2 are joined into one cell, so the grid's later cells hold
                ' the values from reader columns 5 to 9.
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                ' netamt is added row by row and rounded to two places. For example, 120.5
                ' followed by 79.25 leaves 199.75.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' This second query uses the same date range and filter so that its sums match the
            ' rows listed above.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' SUM with no matching rows returns a single row of nulls. Only the first column
                ' is tested here, and each remaining sum is checked for null on its own.
                If IsDBNull(reader(0)) = True Then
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
            ' Label3 is updated only after both queries succeed, so a failure keeps the previous
            ' range text.
            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text
        Catch ex As Exception
            ' The reader may still be open if a read failed part-way. Closing it here keeps the
            ' shared reader from being left open for the next command.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the invoice-number filter, except that it matches on account name and adds a
    ''' tenth cell, "SALE-W", to each row.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), "SALE-W")
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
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
            ' Unlike the invoice-number handler, this one closes the reader only if it is not
            ' already closed.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
