''' <summary>
''' Builds a GSTR-1 summary of wholesale sales for the date range on the form. It runs aggregate
''' queries through the shared connection.cmd, connection.reader and connection.cnt and writes the
''' sums into grids. Rows of salewhosaledetail whose seriesname is 'RETURN' count as sale returns,
''' and all others count as sales. Button1 fills, in order, a label-and-amount summary, then
''' per-rate sale rows, then per-rate return rows. The return pass reads its rate list from the sale
''' grid, so it must run after it. Button2 and Button4 copy the two per-rate grids into new Excel
''' workbooks on the desktop.
''' </summary>
Public Class gstr1summarywhosale
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        saleandcn()
        saletaxwiseandsale()
        ' The order matters here: saletaxwiseandcn walks the rows of DataGridView1taxwise, which
        ' saletaxwiseandsale clears and reseeds just before it.
        saletaxwiseandcn()
    End Sub
    ''' <summary>
    ''' Fills DataGridView1registrationrpt with sale-return totals per GST rate. For each row index
    ''' of DataGridView1taxwise it queries the RETURN rows whose gstper equals that row's first
    ''' cell, then writes the sums into the same index of this grid. Both grids must therefore hold
    ''' the rates in the same order, and DataGridView1taxwise must have no more rows than the five
    ''' seeded here.
    ''' </summary>
    Sub saletaxwiseandcn()
        DataGridView1registrationrpt.Rows.Clear()
        ' Each seeded row holds the rate as text in column 0 and zeros in the six other columns;
        ' the loop only writes columns 1 to 4, so columns 5 and 6 stay 0.
        DataGridView1registrationrpt.Rows.Add("0", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("5", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("12", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("18", 0, 0, 0, 0, 0, 0)
        DataGridView1registrationrpt.Rows.Add("28", 0, 0, 0, 0, 0, 0)

        For jai As Integer = 0 To DataGridView1taxwise.Rows.Count - 1
            ' The rate is concatenated into the SQL as a bare number, for example "gstper=12". The
            ' two dates are formatted MM-dd-yyyy and wrapped in # signs as date literals, and
            ' between includes both end days.
            connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(saleqty),sum(salefree),sum(gstamt) from salewhosaledetail where seriesname='RETURN' and gstper=" & DataGridView1taxwise.Rows(jai).Cells(0).Value & " and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' An aggregate query without GROUP BY returns one row even when nothing matches,
                ' with NULL sums. The While body therefore runs once, and this branch sets columns
                ' 1 to 4 to 0.
                If IsDBNull(connection.reader(0)) Then
                    DataGridView1registrationrpt.Rows(jai).Cells(1).Value = 0
                    DataGridView1registrationrpt.Rows(jai).Cells(2).Value = 0
                    DataGridView1registrationrpt.Rows(jai).Cells(3).Value = 0
                    DataGridView1registrationrpt.Rows(jai).Cells(4).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(jai).Cells(1).Value = connection.reader(0)
                    ' Column 2 is text that joins quantity and free quantity with a hyphen, so
                    ' sums of 40 and 5 show as "40-5".
                    DataGridView1registrationrpt.Rows(jai).Cells(2).Value = connection.reader(1) & "-" & connection.reader(2)
                    ' The GST sum is split evenly into two columns after Val turns it into a
                    ' Double, so a sum of 90 puts 45 in column 3 and 45 in column 4.
                    DataGridView1registrationrpt.Rows(jai).Cells(3).Value = Val(connection.reader(3)) / 2
                    DataGridView1registrationrpt.Rows(jai).Cells(4).Value = Val(connection.reader(3)) / 2
                End If
            End While
            ' Every pass reuses the shared reader and connection, so the reader is closed before
            ' the next query is run on them.
            connection.reader.Close()
        Next
    End Sub
    ''' <summary>
    ''' Works like saletaxwiseandcn but for rows whose seriesname is not 'RETURN', writing into
    ''' DataGridView1taxwise. The five rows it seeds are both the rates it queries here and the list
    ''' that saletaxwiseandcn walks afterwards.
    ''' </summary>
    Sub saletaxwiseandsale()
        DataGridView1taxwise.Rows.Clear()
        DataGridView1taxwise.Rows.Add("0", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("5", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("12", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("18", 0, 0, 0, 0, 0, 0)
        DataGridView1taxwise.Rows.Add("28", 0, 0, 0, 0, 0, 0)

        ' The gstper filter comes from this grid's own column 0, so the seeded "18" row is matched
        ' against gstper=18.
        For jai As Integer = 0 To DataGridView1taxwise.Rows.Count - 1
            connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(saleqty),sum(salefree),sum(gstamt) from salewhosaledetail where seriesname<>'RETURN' and gstper=" & DataGridView1taxwise.Rows(jai).Cells(0).Value & " and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    DataGridView1taxwise.Rows(jai).Cells(1).Value = 0
                    DataGridView1taxwise.Rows(jai).Cells(2).Value = 0
                    DataGridView1taxwise.Rows(jai).Cells(3).Value = 0
                    DataGridView1taxwise.Rows(jai).Cells(4).Value = 0
                Else
                    DataGridView1taxwise.Rows(jai).Cells(1).Value = connection.reader(0)
                    DataGridView1taxwise.Rows(jai).Cells(2).Value = connection.reader(1) & "-" & connection.reader(2)
                    DataGridView1taxwise.Rows(jai).Cells(3).Value = Val(connection.reader(3)) / 2
                    DataGridView1taxwise.Rows(jai).Cells(4).Value = Val(connection.reader(3)) / 2
                End If
            End While
            connection.reader.Close()
        Next
    End Sub

    ''' <summary>
    ''' Builds the label/amount lists in DataGridView1taxsummary and DataGridView1creditnote. Each
    ''' figure comes from its own aggregate query, and its row is appended as soon as that query
    ''' returns. The grid order therefore follows the code: a heading, taxable value, SGST, CGST and
    ''' total for sales, then the same for RETURN rows.
    ''' </summary>
    Sub saleandcn()
        'sale
        DataGridView1taxsummary.Rows.Clear()
        DataGridView1taxsummary.Rows.Add("Gstr 1 Sale Summary .....", 0)

        ' The empty-result case adds a 0 row instead of skipping it, so each label is present and
        ' the row order stays fixed.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from salewhosaledetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", 0)
            Else
                ' Math.Round with two digits rounds a midpoint to the even neighbour, so 10.125
                ' becomes 10.12.
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' Half of the GST sum is computed in SQL, and the same value fills both the SGST and CGST
        ' rows; a GST total of 180 gives 90 on each.
        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from salewhosaledetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("SGST TAX", 0)
                DataGridView1taxsummary.Rows.Add("CGST TAX", 0)
            Else
                DataGridView1taxsummary.Rows.Add("SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1taxsummary.Rows.Add("CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' The total is added in SQL, so 1000 taxable plus 180 GST gives 1180. If either sum is
        ' NULL the result is NULL, and the row shows 0.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt)+sum(gstamt) from salewhosaledetail where seriesname<>'RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("Total Sale", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Total Sale", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        '------------------------------------------------------------------------------------
        '---------------------------------------------------------------------------------
        'Credit Note  as sale Return 
        DataGridView1taxsummary.Rows.Add("Gstr 1 Sale Bill Credit Note(CN).Summary .....", 0)

        ' These three figures repeat the queries above, limited to seriesname 'RETURN'. They are
        ' appended to the same grid, under the return heading and after the sale rows.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from salewhosaledetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from salewhosaledetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("SGST TAX", 0)
                DataGridView1taxsummary.Rows.Add("CGST TAX", 0)
            Else
                DataGridView1taxsummary.Rows.Add("SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1taxsummary.Rows.Add("CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' The same sum of taxable value plus GST as the sale total, here labelled as the net sale
        ' return.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt)+sum(gstamt) from salewhosaledetail where seriesname='RETURN' and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1taxsummary.Rows.Add("Total Net Sale Return", 0)
            Else
                DataGridView1taxsummary.Rows.Add("Total Net Sale Return", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()
        '-------------------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------
        'CREDIT note
        DataGridView1creditnote.Rows.Clear()
        ' Credit notes come from creditnotedetail, with no seriesname filter. They go into their
        ' own grid, which is cleared above so every run starts again from this heading.
        DataGridView1creditnote.Rows.Add("Gstr 1 Credit Note Summay . . . . .", 0)
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt) from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1creditnote.Rows.Add("CN Taxable Value(sundry Debtors)", 0)
            Else
                DataGridView1creditnote.Rows.Add("CN Taxable Value(sundry Debtors)", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' As for sales, half of the credit-note GST sum is shown twice, once for SGST and once for
        ' CGST.
        connection.cmd = New OleDb.OleDbCommand("select sum(gstamt)/2 from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1creditnote.Rows.Add("CN SGST TAX", 0)
                DataGridView1creditnote.Rows.Add("CN CGST TAX", 0)
            Else
                DataGridView1creditnote.Rows.Add("CN SGST TAX", Math.Round(connection.reader(0), 2))
                DataGridView1creditnote.Rows.Add("CN CGST TAX", Math.Round(connection.reader(0), 2))
            End If
        End While
        connection.reader.Close()

        ' Both sums come back in one row and are added here, for example 500 + 60 = 560. A NULL
        ' gst sum is counted as 0.
        connection.cmd = New OleDb.OleDbCommand("select sum(onamt),sum(gstamt) from creditnotedetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                DataGridView1creditnote.Rows.Add("Total CN", 0)
            Else
                DataGridView1creditnote.Rows.Add("Total CN", Math.Round(connection.reader(0) + If(IsDBNull(connection.reader(1)), 0, connection.reader(1)), 2))
            End If
        End While
        connection.reader.Close()

        '------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Copies the label text and both date texts from the gstr1hospital form. The pickers take
    ''' their dates from that text, and no query runs until Button1 is clicked.
    ''' </summary>
    Private Sub gstr1summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblsofwaretype.Text = gstr1hospital.lblsofwaretype.Text
        DateTimePicker1from.Text = gstr1hospital.DateTimePicker1from.Text
        DateTimePicker1to.Text = gstr1hospital.DateTimePicker1to.Text
    End Sub

    ''' <summary>
    ''' Exports DataGridView1taxwise to a new Excel workbook. The first grid row decides the
    ''' columns: if any of its cells has an orange back colour, only orange columns are written;
    ''' otherwise every column is.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim xlc As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim xlw As Microsoft.Office.Interop.Excel._Workbook = xlc.Workbooks.Add(Type.Missing)
        Dim xlws As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            xlws = CType(xlw.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            xlws.Name = "ExportedFromDatGrid"
            Dim rowcount As Integer = 1
            Dim colcount As Integer = 1
            Dim grtkt As Integer = 0
            For i As Integer = 0 To DataGridView1taxwise.Columns.Count - 1
                ' grtkt becomes 1 when any first-row cell is orange, which switches the loops
                ' below from all columns to orange columns only.
                If (DataGridView1taxwise.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                    grtkt = 1
                End If
            Next
            For i As Integer = 0 To DataGridView1taxwise.Columns.Count - 1
                If (DataGridView1taxwise.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                    ' rowcount is still 1 throughout this header loop, so the check always passes,
                    ' and the header texts fill Excel row 1 from column 1.
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1taxwise.Columns(i).HeaderText
                    End If
                    colcount = colcount + 1
                End If
                If grtkt = 0 Then
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1taxwise.Columns(i).HeaderText
                    End If
                    colcount = colcount + 1
                End If
            Next
            colcount = 1
            rowcount = rowcount + 1

            ' Data starts at Excel row 2. Each grid row becomes one sheet row, and colcount goes
            ' back to 1 after each row.
            For j As Integer = 0 To DataGridView1taxwise.Rows.Count - 1
                For i As Integer = 0 To DataGridView1taxwise.Columns.Count - 1
                    If (DataGridView1taxwise.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                        ' In VB's late-bound comparison, Nothing also equals an empty string or a
                        ' numeric 0. A seeded 0 cell therefore takes the Else branch and is
                        ' written as the text "0.00", while other values are written as their
                        ' ToString text.
                        If DataGridView1taxwise.Rows(j).Cells(i).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1taxwise.Rows(j).Cells(i).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                    If grtkt = 0 Then
                        If DataGridView1taxwise.Rows(j).Cells(i).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1taxwise.Rows(j).Cells(i).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                Next
                colcount = 1
                rowcount = rowcount + 1
            Next
            ' The file name includes the Text of both pickers, so it follows their display format.
            ' The workbook is saved as .xlsx on the current user's desktop.
            xlw.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR-1_TAX WISE REPORT-" & DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text & ".xlsx")
            MessageBox.Show("Export Successfull-> GSTR-1 TAX WISE REPORT")
        Catch ex As Exception
            ' Any failure while filling or saving is shown as a message box instead of being
            ' raised, and the Finally block still runs.
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is told to quit whether the save worked or failed, and the local references
            ' are then cleared.
            xlc.Quit()
            xlw = Nothing
            xlc = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Does the same export as Button2, but for the per-rate return grid
    ''' DataGridView1registrationrpt, saved under its own file name.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlc As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim xlw As Microsoft.Office.Interop.Excel._Workbook = xlc.Workbooks.Add(Type.Missing)
        Dim xlws As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            xlws = CType(xlw.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            xlws.Name = "ExportedFromDatGrid"
            Dim rowcount As Integer = 1
            Dim colcount As Integer = 1
            Dim grtkt As Integer = 0
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' The orange check looks only at row 0, so that row alone chooses the exported
                ' columns for every row.
                If (DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                    grtkt = 1
                End If
            Next
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If (DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    colcount = colcount + 1
                End If
                If grtkt = 0 Then
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    colcount = colcount + 1
                End If
            Next
            colcount = 1
            rowcount = rowcount + 1

            For j As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Cells are tested against row 0's colour, not their own, so every sheet row
                    ' keeps the same column layout as the header.
                    If (DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange) Then
                        ' As in Button2, a 0 or empty cell counts as equal to Nothing here and is
                        ' written as "0.00".
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                    If grtkt = 0 Then
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                Next
                colcount = 1
                rowcount = rowcount + 1
            Next
            ' The desktop file name differs from Button2's only in its fixed text, so the two
            ' exports for the same dates do not overwrite each other.
            xlw.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR-1_TAX WISE BILL RETURN_REPORT-" & DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text & ".xlsx")
            MessageBox.Show("Export Successfull-> GSTR-1_TAX WISE BILL RETURN_REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The Finally block runs after both a successful save and a shown error, so Excel is
            ' always told to quit.
            xlc.Quit()
            xlw = Nothing
            xlc = Nothing
        End Try
    End Sub
End Class
