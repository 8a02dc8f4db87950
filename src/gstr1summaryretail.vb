''' <summary>
''' Builds a GSTR-1 summary for a date range from two Access-style tables, shows it in four grids,
''' and can export two of those grids to Excel workbooks on the desktop. On load, the date range and
''' a software-type label are copied from the gstr1hospital form. Button1 runs the three report
''' routines, and only when that label reads "HOSPITALACC". saleandcn fills the label/value grids.
''' saletaxwiseandsale fills one row per GST rate for sales. saletaxwiseandcn fills the same five
''' rate rows for the RETURN series, reading each row's rate from the sales grid. Every query shares
''' connection.cmd, connection.reader and connection.cnt, and each reader is closed before the next
''' command is built.
''' </summary>
Public Class gstr1summaryretail

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the three report routines in a fixed order. saletaxwiseandcn loops over the rows of
    ''' DataGridView1taxwise and reads each row's rate from it, so saletaxwiseandsale must fill that
    ''' grid first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This comparison is exact and case-sensitive, so any other label text leaves every grid
        ' unchanged.
        If lblsofwaretype.Text = "HOSPITALACC" Then
            Call saleandcn()
            Call saletaxwiseandsale()
            Call saletaxwiseandcn()


        End If

    End Sub
    ''' <summary>
    ''' Fills DataGridView1registrationrpt with RETURN-series totals per GST rate. The rate for each
    ''' row is taken from the same row index of DataGridView1taxwise, which works because both grids
    ''' are seeded with 0, 5, 12, 18 and 28 in the same order.
    ''' </summary>
    Sub saletaxwiseandcn()
        DataGridView1registrationrpt.Rows.Clear()
        ' The zeros seed all six value columns. Only columns 1 to 4 are overwritten below, so
        ' columns 5 and 6 keep 0.
        DataGridView1registrationrpt.Rows.Add("0", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("5", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("12", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("18", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("28", 0, 0, 0, 0, 0, 0)

        For COUNTROW As Integer = 0 To DataGridView1taxwise.Rows.Count - 1

            ' The rate is pasted in as a bare number. The dates are written as MM-dd-yyyy inside #
            ' marks, which is the Access/Jet date literal form, and BETWEEN includes both end
            ' dates.
            connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(saleqty),sum(salefree),sum(gstamt) from saleentrydetail where seriesname='RETURN' and gstper=" & DataGridView1taxwise.Rows(COUNTROW).Cells(0).Value & " and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            ' An aggregate query with no GROUP BY returns exactly one row, so this loop body runs
            ' once, even when no lines match.
            While connection.reader.Read
                ' When no line matches, SUM gives NULL. The NULL test looks only at the amount
                ' sum, and then all four columns are set to 0.
                If IsDBNull(connection.reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(1).Value = 0
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(2).Value = 0
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(3).Value = 0
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(4).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(1).Value = connection.reader(0)
                    ' Quantity and free quantity are shown together as text in one cell. For
                    ' example, a qty sum of 10 and a free sum of 2 are shown as "10-2".
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(2).Value = connection.reader(1) & "-" & connection.reader(2)

                    ' The GST sum is split evenly into the two tax columns. For example, a gstamt
                    ' sum of 90 gives 45 in column 3 and 45 in column 4.
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(3).Value = Val(connection.reader(3)) / 2
                    DataGridView1registrationrpt.Rows(COUNTROW).Cells(4).Value = Val(connection.reader(3)) / 2


                End If
            End While
            connection.reader.Close()
        Next
    End Sub
    ''' <summary>
    ''' Same per-rate layout and logic as saletaxwiseandcn, but for every series except RETURN. This
    ''' grid's column 0 is also the rate source for the return grid.
    ''' </summary>
    Sub saletaxwiseandsale()

        DataGridView1taxwise.Rows.Clear()
        DataGridView1taxwise.Rows.Add("0", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("5", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("12", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("18", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("28", 0, 0, 0, 0, 0, 0)

        ' The loop bound comes from this grid's own row count, which is the five rows just added.
        For COUNTROW As Integer = 0 To DataGridView1taxwise.Rows.Count - 1

            ' seriesname<>'RETURN' excludes return lines. Rows where seriesname is NULL also fail
            ' this test in SQL, so they are left out.
            connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(saleqty),sum(salefree),sum(gstamt) from saleentrydetail where seriesname<>'RETURN' and gstper=" & DataGridView1taxwise.Rows(COUNTROW).Cells(0).Value & " and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                If IsDBNull(connection.reader(0)) = True Then
                    DataGridView1taxwise.Rows(COUNTROW).Cells(1).Value = 0
                    DataGridView1taxwise.Rows(COUNTROW).Cells(2).Value = 0
                    DataGridView1taxwise.Rows(COUNTROW).Cells(3).Value = 0
                    DataGridView1taxwise.Rows(COUNTROW).Cells(4).Value = 0
                Else
                    DataGridView1taxwise.Rows(COUNTROW).Cells(1).Value = connection.reader(0)
                    DataGridView1taxwise.Rows(COUNTROW).Cells(2).Value = connection.reader(1) & "-" & connection.reader(2)

                    DataGridView1taxwise.Rows(COUNTROW).Cells(3).Value = Val(connection.reader(3)) / 2
                    DataGridView1taxwise.Rows(COUNTROW).Cells(4).Value = Val(connection.reader(3)) / 2


                End If
            End While
            connection.reader.Close()

        Next
    End Sub
    ''' <summary>
    ''' Builds two label/value lists. DataGridView1taxsummary gets a sale block and then a RETURN
    ''' block, and DataGridView1creditnote gets a credit note block. Each figure comes from its own
    ''' query and is rounded to 2 places. Math.Round uses round-half-to-even by default.
    ''' </summary>
    Sub saleandcn()

        DataGridView1taxsummary.Rows.Clear()
        ' Header rows carry a 0 in the value column, so the grid keeps two columns on every row.
        DataGridView1taxsummary.Rows.Add("Gstr 1 Sale Summary .....", 0)
        ' The taxable value is the sum of onamt over non-RETURN lines in the date range. NULL,
        ' meaning no lines, is shown as 0.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from saleentrydetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        ' The halving is done in SQL, and the same half is shown as both SGST and CGST. For
        ' example, a gstamt total of 180 gives 90 on each row.
        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from saleentrydetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("SGST TAX", 0)
                DataGridView1taxsummary.Rows.Add("CGST TAX", 0)
            Else
                DataGridView1taxsummary.Rows.Add("SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1taxsummary.Rows.Add("CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' The total adds the two sums in SQL. If either sum is NULL the whole result is NULL and
        ' the row shows 0. For example, onamt 1000 plus gstamt 180 gives 1180.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt)+sum(gstamt) from saleentrydetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("Total Sale", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Total Sale", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' The second block repeats the three sale queries with seriesname='RETURN' instead of <>.
        DataGridView1taxsummary.Rows.Add("Gstr 1 Sale Bill Credit Note(CN).Summary .....", 0)
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from saleentrydetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from saleentrydetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("SGST TAX", 0)
                DataGridView1taxsummary.Rows.Add("CGST TAX", 0)
            Else
                DataGridView1taxsummary.Rows.Add("SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1taxsummary.Rows.Add("CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        connection.cmd = New OleDb.OleDbCommand("select sum(onamt)+sum(gstamt) from saleentrydetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1taxsummary.Rows.Add("Total Net Sale Return", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Total Net Sale Return", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        ' The credit note grid is cleared and refilled here, separately from the sale summary grid
        ' above.
        DataGridView1creditnote.Rows.Clear()
        DataGridView1creditnote.Rows.Add("Gstr 1 Credit Note Summay . . . . .", 0)
        ' creditnotedetail has no series filter, so every credit note line in the date range is
        ' counted.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1creditnote.Rows.Add("CN Taxable Value(sundry Debtors)", 0)
            Else
                DataGridView1creditnote.Rows.Add("CN Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        ' As in the sale block, half of the GST sum is shown under both the SGST and the CGST
        ' labels.
        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1creditnote.Rows.Add("CN SGST TAX", 0)
                DataGridView1creditnote.Rows.Add("CN CGST TAX", 0)
            Else
                DataGridView1creditnote.Rows.Add("CN SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1creditnote.Rows.Add("CN CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' Both sums are read here and added in code below. A NULL gst sum is counted as 0.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(gstamt) from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) = True Then
                DataGridView1creditnote.Rows.Add("Total CN", 0)
            Else
                ' Only a NULL amount sum leads to 0. A NULL GST sum is replaced by 0 before the
                ' addition, unlike the SQL-side totals above.
                DataGridView1creditnote.Rows.Add("Total CN", Math.Round(connection.reader(0) + If(IsDBNull(connection.reader(1)), 0, connection.reader(1)), 2))
            End If
        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Copies the date range and software type from the gstr1hospital form instance. These values
    ''' drive every query and decide whether Button1 does anything.
    ''' </summary>
    Private Sub gstr1summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblsofwaretype.Text = gstr1hospital.lblsofwaretype.Text

        DateTimePicker1from.Text = gstr1hospital.DateTimePicker1from.Text
        DateTimePicker1to.Text = gstr1hospital.DateTimePicker1to.Text
    End Sub

    ''' <summary>
    ''' Exports DataGridView1taxwise to a new Excel workbook saved on the desktop. Any exception,
    ''' including a grid with no rows when Rows(0) is read, is caught and its message shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim exapp As New Microsoft.Office.Interop.Excel.Application

        Dim xlbook As Microsoft.Office.Interop.Excel._Workbook = exapp.Workbooks.Add()


        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try


            xlsheet = xlbook.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"

            Dim rowno As Integer
            Dim colno As Integer
            rowno = 1
            colno = 1

            ' The flag becomes 1 if any cell in the first row has an Orange back color. That first
            ' row alone decides which columns are exported.
            Dim shoosecolorheadervariable As Integer = 0
            For j As Integer = 0 To DataGridView1taxwise.Columns.Count - 1
                If DataGridView1taxwise.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    shoosecolorheadervariable = 1
                End If

            Next


            ' If some first-row cell is Orange, only the Orange columns get headers, packed from
            ' column A. For example, if grid columns 1 and 3 are Orange, they land in A1 and B1.
            ' If none is Orange, every column's header is written.
            For j As Integer = 0 To DataGridView1taxwise.Columns.Count - 1

                If DataGridView1taxwise.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If rowno = 1 Then
                        xlsheet.Cells(rowno, colno) = DataGridView1taxwise.Columns(j).HeaderText
                    End If
                    colno = colno + 1
                End If

                If shoosecolorheadervariable = 0 Then
                    If rowno = 1 Then
                        xlsheet.Cells(rowno, colno) = DataGridView1taxwise.Columns(j).HeaderText
                    End If
                    colno = colno + 1
                End If

            Next

            ' The data rows start on sheet row 2 and restart at column 1. Column selection here
            ' follows the same first-row colour test as the headers, so values stay under their
            ' headers.
            colno = 1
            rowno = rowno + 1

            For i As Integer = 0 To DataGridView1taxwise.Rows.Count - 1

                For j As Integer = 0 To DataGridView1taxwise.Columns.Count - 1
                    If DataGridView1taxwise.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as "0.00". Under VB's loose comparison, a value
                        ' equal to its type's default, such as numeric 0 or an empty string, also
                        ' equals Nothing, so those cells are written as "0.00" too.
                        If DataGridView1taxwise.Rows(i).Cells(j).Value <> Nothing Then

                            xlsheet.Cells(rowno, colno) = DataGridView1taxwise.Rows(i).Cells(j).Value.ToString
                            colno = colno + 1

                        Else
                            xlsheet.Cells(rowno, colno) = "0.00"
                            colno = colno + 1
                        End If
                    End If

                    If shoosecolorheadervariable = 0 Then

                        If DataGridView1taxwise.Rows(i).Cells(j).Value <> Nothing Then

                            xlsheet.Cells(rowno, colno) = DataGridView1taxwise.Rows(i).Cells(j).Value.ToString
                            colno = colno + 1

                        Else
                            xlsheet.Cells(rowno, colno) = "0.00"
                            colno = colno + 1
                        End If
                    End If

                Next

                colno = 1
                rowno = rowno + 1
            Next


            ' The file name embeds the date pickers' displayed text. SaveAs replaces the default
            ' workbook location with the user's desktop folder.
            xlbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR-1_TAX WISE REPORT-" & DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text & ".xlsx")


            MessageBox.Show("Export Successfull-> GSTR-1 TAX WISE REPORT")

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        Finally
            ' Excel is quit in Finally so the application closes on both success and failure, and
            ' then the local references are cleared.
            exapp.Quit()
            xlbook = Nothing
            exapp = Nothing

        End Try





    End Sub

    ''' <summary>
    ''' Same export as Button2, but for DataGridView1registrationrpt, the per-rate RETURN grid,
    ''' saved under a different file name.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim exapp As New Microsoft.Office.Interop.Excel.Application

        Dim xlbook As Microsoft.Office.Interop.Excel._Workbook = exapp.Workbooks.Add()


        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try


            xlsheet = xlbook.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"

            Dim rowno As Integer
            Dim colno As Integer
            rowno = 1
            colno = 1

            ' As in Button2, the Orange back colors in the first row of this grid decide whether
            ' only those columns or all columns are exported.
            Dim shoosecolorheadervariable As Integer = 0
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    shoosecolorheadervariable = 1
                End If

            Next


            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If rowno = 1 Then
                        xlsheet.Cells(rowno, colno) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    colno = colno + 1
                End If

                If shoosecolorheadervariable = 0 Then
                    If rowno = 1 Then
                        xlsheet.Cells(rowno, colno) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    colno = colno + 1
                End If

            Next

            colno = 1
            rowno = rowno + 1

            ' Each grid row becomes one sheet row from row 2 down. Blank cells, and cells equal to
            ' their type's default, are written as "0.00".
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            xlsheet.Cells(rowno, colno) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            colno = colno + 1

                        Else
                            xlsheet.Cells(rowno, colno) = "0.00"
                            colno = colno + 1
                        End If
                    End If

                    If shoosecolorheadervariable = 0 Then

                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            xlsheet.Cells(rowno, colno) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            colno = colno + 1

                        Else
                            xlsheet.Cells(rowno, colno) = "0.00"
                            colno = colno + 1
                        End If
                    End If

                Next

                colno = 1
                rowno = rowno + 1
            Next


            ' The same desktop folder and date-text naming is used as in Button2, with a
            ' return-report prefix.
            xlbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR-1_TAX WISE BILL RETURN_REPORT-" & DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text & ".xlsx")


            MessageBox.Show("Export Successfull-> GSTR-1_TAX WISE BILL RETURN_REPORT")

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        Finally
            exapp.Quit()
            xlbook = Nothing
            exapp = Nothing

        End Try

    End Sub
End Class
