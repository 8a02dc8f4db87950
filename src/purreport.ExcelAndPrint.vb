' Lists purchase invoices for a date range and invoice-number filter in a grid, with running and
' summed totals, and lets the user export that grid to Excel or stage it in a database table for
' printing. TextBox2_TextChanged fills the grid, totals and Label3; the Excel export and the print
' staging both read back that grid and those totals, so they reflect the last search. The print
' path and the search share the class-level cmd, reader and cnt objects; each command runs to
' completion before the next one replaces it. Row highlighting on key release then hands off to
' purchaseiteminfo and billinfo.
Imports System.Data.OleDb

Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter key down handler
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the end-date picker moves focus to the next control, as Tab would.
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Switches the form back to the date-entry panel and puts the cursor in the start date so
        ' a new range can be typed.
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        GroupBox1.Show()
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Entry type and caption are set before Show, so the shared paymentreceipt form opens
        ' already in receipt mode; Button6 does the same for voucher mode.
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlapp As Microsoft.Office.Interop.Excel._Application
        Dim xlBook As Microsoft.Office.Interop.Excel._Workbook
        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet
        xlapp = New Microsoft.Office.Interop.Excel.Application
        xlBook = xlapp.Workbooks.Add
        Try
            Dim irow, icol As Integer
            xlsheet = xlBook.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"
            irow = 1
            icol = 1
            Dim cflag As Integer
            cflag = 0
            ' cflag becomes 1 if any column's first-row cell is Orange. The grid must have at
            ' least one row, or Rows.Item(0) throws and the Catch shows the message.
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If (DataGridView1registrationrpt.Rows.Item(0).Cells(i).Style.BackColor = System.Drawing.Color.Orange) Then
                    cflag = 1
                End If
            Next
            ' Column choice: if some columns are Orange, only those get headers; if none are
            ' (cflag = 0), every column gets one. E.g. 9 columns with columns 2 and 5 orange give
            ' headers in Excel columns 1 and 2 only.
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If (DataGridView1registrationrpt.Rows.Item(0).Cells(i).Style.BackColor = System.Drawing.Color.Orange) Then
                    If (irow = 1) Then
                        xlsheet.Cells(irow, icol) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    icol = icol + 1
                End If
                If (cflag = 0) Then
                    If (irow = 1) Then
                        xlsheet.Cells(irow, icol) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    icol = icol + 1
                End If
            Next
            icol = 1
            irow = irow + 1
            'Write Dat Grid Contents in Excel File
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                ' Data rows use the same Orange or all-columns rule as the header, so values stay
                ' aligned under their headers; icol resets to 1 for each new sheet row.
                For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    'First Export Cell having Color
                    If (DataGridView1registrationrpt.Rows.Item(0).Cells(j).Style.BackColor = System.Drawing.Color.Orange) Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(irow, icol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            icol = icol + 1
                        Else
                            ' A cell whose value equals Nothing is written as "0.00" so the
                            ' exported row keeps its column positions.
                            xlsheet.Cells(irow, icol) = "0.00"
                            icol = icol + 1
                        End If
                    End If
                    'Secord export cell not having color
                    If (cflag = 0) Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(irow, icol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            icol = icol + 1
                        Else
                            xlsheet.Cells(irow, icol) = "0.00"
                            icol = icol + 1
                        End If
                    End If
                Next
                icol = 1
                irow = irow + 1
            Next
            ' The file goes to the user's Desktop, named after the date-range text in Label3 (for
            ' example "PUR_REPORT-" plus the range plus ".xlsx"). SaveAs fails and falls to the
            ' Catch if Excel refuses the name or path.
            xlBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_REPORT-" & Label3.Text & ".xlsx")


            MessageBox.Show("Export Successfull-> PUR REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs whether the export succeeded or failed, so no Excel instance is left open
            ' by this method.
            xlapp.Quit()
            xlBook = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        ' Only cells 0 to 4 are checked: a row whose selection lies in any of the first five
        ' columns is shown grey on white text, and every other row is reset to white with black
        ' text.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows.Item(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows.Item(i).Cells(1).Selected _
                 Or DataGridView1registrationrpt.Rows.Item(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows.Item(i).Cells(3).Selected _
                  Or DataGridView1registrationrpt.Rows.Item(i).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows.Item(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows.Item(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows.Item(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows.Item(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Runs after the highlight loop on every key release in the grid.
        Call purchaseiteminfo()
        Call billinfo()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' reporta is emptied first, so it holds only the rows of the current grid for the print
        ' form.
        cmd = New System.Data.OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Each grid row becomes one reporta row of 27 values: 3 company header labels, grid
            ' cells 0 to 7, the date range in Label3, and 15 total text boxes (3 + 8 + 1 + 15 =
            ' 27). OleDb binds "?" parameters by position, so the array order must match r1 to
            ' r27.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r15,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For Each v As Object In New Object() {tortanix.homepage.Labelcompany.Text, tortanix.homepage.Labeladd1.Text, tortanix.homepage.Labeladd2.Text, DataGridView1registrationrpt.Rows(i).Cells(0).Value, DataGridView1registrationrpt.Rows(i).Cells(1).Value, DataGridView1registrationrpt.Rows(i).Cells(2).Value, DataGridView1registrationrpt.Rows(i).Cells(3).Value, DataGridView1registrationrpt.Rows(i).Cells(4).Value, DataGridView1registrationrpt.Rows(i).Cells(5).Value, DataGridView1registrationrpt.Rows(i).Cells(6).Value, DataGridView1registrationrpt.Rows(i).Cells(7).Value, Label3.Text, txttotalamt.Text, txttotaldis.Text, txttotaltax.Text, txttotaladj.Text, txtfrieght.Text, txtround.Text, txtcramt.Text, txtcnamt.Text, txtcndisamt.Text, txtcntaxamt.Text, txtcnadjamt.Text, txtcnfrieght.Text, txtcnround.Text, txtcnnetamt.Text, txtnetsaletotal.Text}
                ' Concatenating with "" turns a Nothing cell value into an empty string instead of
                ' a missing parameter value.
                cmd.Parameters.AddWithValue("?", "" & v)
            Next
            cmd.ExecuteNonQuery()
        Next

        ' The print form reads this label text, so it is set before Show.
        printshow.Label1printshow.Text = "purreportbillwise"
        AddOwnedForm(printshow)
        printshow.Show()

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ' Every keystroke in the filter box rebuilds the grid and restarts the credit total
            ' from zero.
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            If chkestpur.Checked = True Then
                ' Dates are written as MM-dd-yyyy inside # delimiters to form date literals in the
                ' SQL. The invoice number is matched anywhere by wrapping the typed text in %
                ' wildcards, for example "12" matches "A-120".
                cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                    ' txtcramt keeps a running sum of netamt rounded to two places. For example
                    ' 100.456 then 50.1 gives 100.46, then 150.56.
                    txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                Loop
                reader.Close()
            End If

            If chkestpur.Checked = True Then
                ' Runs under the same checkbox condition as the first query, so estimate rows are
                ' appended below the regular purchase rows and added to the same txtcramt total.
                cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                    txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                Loop

                reader.Close()
            End If


            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' These four sums come from purchaseentry only, with the same date and invoice filter
            ' as the grid.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' SUM returns one row of NULLs when nothing matches, so the totals are shown as 0
                ' instead of failing in Math.Round.
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = Math.Round(reader(1), 2)
                    txttotaltax.Text = Math.Round(reader(2), 2)
                    txttotaladj.Text = Math.Round(reader(3), 2)


                End If
            Loop
            reader.Close()
            ' Label3 holds the displayed range text, which the Excel file name and the reporta
            ' rows later reuse.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text

        Catch ex As Exception
            ' Any failure in the queries or the grid fill is shown in a message box, and the grid
            ' keeps whatever rows were added before the error.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
