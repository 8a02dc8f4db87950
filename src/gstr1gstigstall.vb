' Builds a GSTR-1 style sales register in DataGridView1 for a date range and exports it to an
' Excel workbook on the desktop. The date range comes from the month combo box or from values
' copied off the gstr1hospital form at load. Button1 reads the sale entries in that range over the
' shared cnt connection and fills each row with taxable amounts per rate and halved tax sums. It
' also flags accounts whose gstin is shorter than 15 characters and appends two summary rows.
' Button2 walks the filled grid and writes it cell by cell to Excel, so it needs Button1 to have
' filled the grid first.
Imports System.Data.OleDb
Public Class gstr1gstigstall

    ''' <summary>
    ''' Maps a three-letter month to its first and last day in the current calendar year, written as
    ''' dd/MM/yyyy text into the two date controls. Only February is computed, through DaysInMonth,
    ''' so 2024 gives 29/02/2024 and 2023 gives 28/02/2023. Any text other than the twelve listed
    ''' months leaves both dates unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "JAN" Then
            datefromgstr1.Text = "01/01/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/01/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "FEB" Then
            datefromgstr1.Text = "01/02/" & Now.ToString("yyyy")
            datetogstr1.Text = Date.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAR" Then
            datefromgstr1.Text = "01/03/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/03/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "APR" Then
            datefromgstr1.Text = "01/04/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/04/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAY" Then
            datefromgstr1.Text = "01/05/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/05/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JUN" Then
            datefromgstr1.Text = "01/06/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/06/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JUL" Then
            datefromgstr1.Text = "01/07/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/07/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "AUG" Then
            datefromgstr1.Text = "01/08/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/08/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "SEP" Then
            datefromgstr1.Text = "01/09/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/09/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "OCT" Then
            datefromgstr1.Text = "01/10/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/10/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "NOV" Then
            datefromgstr1.Text = "01/11/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/11/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "DEC" Then
            datefromgstr1.Text = "01/12/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/12/" & Now.ToString("yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the register in four passes: one row per sale entry in the range, then five rate
    ''' queries per row, then gstin colouring, then two summary rows. Later passes read cells that
    ''' earlier passes wrote, so the grid itself carries the values between passes. Any database or
    ''' conversion error is shown in a message box and leaves the grid partly filled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim kk As Integer
            Dim ex, ex5, ex12, ex18, ex28, tot28, tot18, tot12, totex, tot5, totgst, tot, st As Decimal
            Dim gst5, gst12, gst18, gst28 As Decimal
            ex = 0
            totex = 0
            tot28 = 0
            tot18 = 0
            tot12 = 0
            tot5 = 0
            totgst = 0
            st = 0

            ' Clearing first stops a second click from stacking new rows and totals below the
            ' previous run.
            DataGridView1.Rows.Clear()
            ' OleDb binds the ? markers by position, so the from-date parameter must be added
            ' before the to-date. Taking .Date drops the time part, so both ends compare at
            ' midnight.
            cmd = New OleDbCommand("select distinct sa.invno,sa.invdate,sa.accountname,0,sa.entryno,sa.netamt,0,sa.entrytype from saleentry sa where sa.invdate between ? and ? order by sa.entryno asc", cnt)
            cmd.Parameters.Add("?", OleDbType.Date).Value = datefromgstr1.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = datetogstr1.Value.Date
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Cells 0 to 4 get invoice number, date, account, a literal 0 and entry number.
                ' Cells 5 to 13 start at zero, cell 14 gets the net amount, cell 15 a literal 0
                ' and cell 16 the entry type.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0, 0, 0, 0, 0, 0, 0, 0, 0, reader(5), reader(6), reader(7))
            Loop
            reader.Close()
            ' For each entry, one query per rate text box sums the amount and tax of its detail
            ' lines at that rate. Each query aggregates without GROUP BY, so it returns exactly
            ' one row. That row has NULL sums when the entry has no lines at that rate, and the
            ' IsDBNull branch turns those into zeros.
            For kk = 0 To DataGridView1.Rows.Count - 1

                ' The rate-0 pass puts its taxable sum in cell 6. Its writes to cells 12 and 13
                ' are overwritten by the rate-5 pass that follows.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", Val(txtg0.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(kk).Cells(6).Value = 0
                        DataGridView1.Rows(kk).Cells(12).Value = 0
                        DataGridView1.Rows(kk).Cells(13).Value = 0
                        ex = 0

                    Else

                        DataGridView1.Rows(kk).Cells(6).Value = reader(0)
                        DataGridView1.Rows(kk).Cells(12).Value = (reader(1) / 2)
                        DataGridView1.Rows(kk).Cells(13).Value = (reader(2) / 2)
                        ex = reader(0)
                    End If
                Loop
                reader.Close()
                ' The rate-5 pass starts the running tax: cells 12 and 13 each get half of the
                ' summed tax, and gst5 keeps that half for the later passes.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", Val(txtg5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(kk).Cells(7).Value = 0
                        DataGridView1.Rows(kk).Cells(12).Value = 0
                        DataGridView1.Rows(kk).Cells(13).Value = 0
                        ex5 = 0
                        gst5 = 0
                    Else

                        DataGridView1.Rows(kk).Cells(7).Value = reader(0)
                        DataGridView1.Rows(kk).Cells(12).Value = (reader(1) / 2)
                        DataGridView1.Rows(kk).Cells(13).Value = (reader(2) / 2)
                        ex5 = reader(0)
                        gst5 = reader(1) / 2
                    End If
                Loop
                reader.Close()
                ' Each later pass writes its own half-tax plus the halves saved by earlier passes,
                ' so after the rate-28 pass cells 12 and 13 hold half the entry's tax across the
                ' four non-zero rates. Example: 1000 at 5% with tax 50 and 2000 at 18% with tax
                ' 360. That gives gst5 = 25, gst18 = 180 and final cells 12 and 13 of 205 each,
                ' with 1000 in cell 7 and 2000 in cell 9.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", Val(txtg12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(kk).Cells(8).Value = 0
                        DataGridView1.Rows(kk).Cells(12).Value = 0 + Val(gst5)
                        DataGridView1.Rows(kk).Cells(13).Value = 0 + Val(gst5)
                        ex12 = 0
                        gst12 = 0
                    Else

                        DataGridView1.Rows(kk).Cells(8).Value = reader(0)
                        DataGridView1.Rows(kk).Cells(12).Value = (reader(1) / 2) + Val(gst5)
                        DataGridView1.Rows(kk).Cells(13).Value = (reader(2) / 2) + Val(gst5)
                        ex12 = reader(0)
                        gst12 = reader(1) / 2
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", Val(txtg18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(kk).Cells(9).Value = 0
                        DataGridView1.Rows(kk).Cells(12).Value = 0 + Val(gst5) + Val(gst12)
                        DataGridView1.Rows(kk).Cells(13).Value = 0 + Val(gst5) + Val(gst12)
                        ex18 = 0
                        gst18 = 0
                    Else

                        DataGridView1.Rows(kk).Cells(9).Value = reader(0)
                        DataGridView1.Rows(kk).Cells(12).Value = (reader(1) / 2) + Val(gst5) + Val(gst12)
                        DataGridView1.Rows(kk).Cells(13).Value = (reader(2) / 2) + Val(gst5) + Val(gst12)
                        ex18 = reader(0)
                        gst18 = reader(1) / 2
                    End If
                Loop

                ' Each reader is closed before the next ExecuteReader, so only one reader is open
                ' on cnt at a time.
                reader.Close()

                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", Val(txtg28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(kk).Cells(10).Value = 0
                        DataGridView1.Rows(kk).Cells(12).Value = 0 + Val(gst5) + Val(gst12) + Val(gst18)
                        DataGridView1.Rows(kk).Cells(13).Value = 0 + Val(gst5) + Val(gst12) + Val(gst18)
                        ex28 = 0
                        gst28 = 0
                    Else

                        DataGridView1.Rows(kk).Cells(10).Value = reader(0)
                        DataGridView1.Rows(kk).Cells(12).Value = (reader(1) / 2) + Val(gst5) + Val(gst12) + Val(gst18)
                        DataGridView1.Rows(kk).Cells(13).Value = (reader(2) / 2) + Val(gst5) + Val(gst12) + Val(gst18)
                        ex28 = reader(0)
                        gst28 = reader(1) / 2
                    End If
                Loop
                reader.Close()
                ' Column totals are added per row after all five passes. totex sums cell 7, tot28
                ' cell 8, tot18 cell 9, tot12 cell 10, tot5 cell 11, totgst cell 12 and st the net
                ' amount in cell 14.
                totex = totex + Val(DataGridView1.Rows(kk).Cells(7).Value)
                tot28 = tot28 + Val(DataGridView1.Rows(kk).Cells(8).Value)
                tot18 = tot18 + Val(DataGridView1.Rows(kk).Cells(9).Value)
                tot12 = tot12 + Val(DataGridView1.Rows(kk).Cells(10).Value)
                tot5 = tot5 + Val(DataGridView1.Rows(kk).Cells(11).Value)
                totgst = totgst + Val(DataGridView1.Rows(kk).Cells(12).Value)
                st = st + Val(DataGridView1.Rows(kk).Cells(14).Value)
            Next

            ' Looks up each account's gstin and paints the row red when it has fewer than 15
            ' characters, white otherwise. A row whose account has no match keeps its current
            ' colour. This runs before the summary rows are added, so those rows are never
            ' coloured here.
            For kk = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(kk).Cells(2).Value.ToString)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If reader(0).ToString.Count < 15 Then
                        DataGridView1.Rows(kk).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(kk).DefaultCellStyle.BackColor = Color.White
                    End If
                Loop
                reader.Close()
            Next

            ' The rate passes overwrote ex for every row, so it is reset here and rebuilt as the
            ' sum of cell 6 for the TOTAL row.
            ex = 0
            For kk = 0 To DataGridView1.Rows.Count - 1
                ex = ex + Val(DataGridView1.Rows(kk).Cells(6).Value)
            Next

            ' The TOTAL row lines up with the data columns: cell 4 holds the label, cells 6 to 11
            ' the column sums, cells 12 and 13 both totgst, and cell 14 the net amount.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", 0, ex, totex, tot28, tot18, tot12, tot5, totgst, totgst, st)
            ' Applies a fixed percentage to each taxable total: cell 7 takes 5, cell 8 takes 12,
            ' cell 9 takes 18 and cell 10 takes 28. For example, a cell-7 total of 1000 gives 50.
            ' Cell 6 shows tot, still at its initial 0.
            DataGridView1.Rows.Add("", "", "", "", "Total Gst:", "-", tot, ((totex * 5) / 100), ((tot28 * 12) / 100), ((tot18 * 18) / 100), ((tot12 * 28) / 100))
            MsgBox("<- - - OPEN SUCCESS - - - >")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook through COM interop and saves it on the current
    ''' user's desktop. The styles in grid row 0 decide the columns: if any of its cells is orange,
    ''' only orange columns are written, otherwise every column is. Sheet row 1 holds header texts,
    ''' and grid rows follow from sheet row 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim xlapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
        Dim xlbook As Microsoft.Office.Interop.Excel._Workbook = xlapp.Workbooks.Add(Type.Missing)
        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            xlsheet = xlbook.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"

            Dim iColIndex As Integer = 1
            Dim iRowIndex As Integer = 1
            Dim e9 As Integer = 0

            ' e9 becomes 1 when at least one cell in the first grid row is orange. An empty grid
            ' throws here, and the catch shows the error.
            For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    e9 = 1
                End If
            Next

            ' Orange cells exist only when e9 is 1, so at most one of the two blocks runs per
            ' column. Each written column advances iColIndex, so exported columns sit side by side
            ' with no gaps.
            For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    If iRowIndex = 1 Then
                        xlsheet.Cells(iRowIndex, iColIndex) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    iColIndex += 1
                End If
                If e9 = 0 Then
                    If iRowIndex = 1 Then
                        xlsheet.Cells(iRowIndex, iColIndex) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    iColIndex += 1
                End If
            Next

            iColIndex = 1
            iRowIndex += 1
            For iRow As Integer = 0 To DataGridView1.Rows.Count - 1
                For iCol As Integer = 0 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                        ' A cell whose value is Nothing is written as the text 0.00, so the sheet
                        ' has no blank cells. Other values go in as their ToString text.
                        If DataGridView1.Rows(iRow).Cells(iCol).Value <> Nothing Then
                            xlsheet.Cells(iRowIndex, iColIndex) = DataGridView1.Rows(iRow).Cells(iCol).Value.ToString()
                            iColIndex += 1
                        Else
                            xlsheet.Cells(iRowIndex, iColIndex) = "0.00"
                            iColIndex += 1
                        End If
                    End If
                    If e9 = 0 Then
                        If DataGridView1.Rows(iRow).Cells(iCol).Value <> Nothing Then
                            xlsheet.Cells(iRowIndex, iColIndex) = DataGridView1.Rows(iRow).Cells(iCol).Value.ToString()
                            iColIndex += 1
                        Else
                            xlsheet.Cells(iRowIndex, iColIndex) = "0.00"
                            iColIndex += 1
                        End If
                    End If
                Next
                ' Returns to the first sheet column and moves down one row before the next grid
                ' row.
                iColIndex = 1
                iRowIndex += 1
            Next

            ' The file name is fixed, so every export targets the same desktop path.
            xlbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR-1 GST_and_IGST_SALE.xlsx", _
                          Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, _
                          Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, _
                          Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            MessageBox.Show("Export Successfull-> GSTR-1 GST_and_IGST_SALE")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs in Finally, so Excel is closed whether or not the export succeeded. The
            ' references are cleared afterwards.
            xlapp.Quit()
            xlbook = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Shows PictureBox1 only while CheckBox1 is ticked. Load hides the picture at start.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Copies the month and date range from the gstr1hospital form. The dates are assigned after
    ''' the month, so if setting the month text raises the month handler, the copied dates still
    ''' replace the ones it computes.
    ''' </summary>
    Private Sub gstr1gstigstall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
        ComboBox2.Text = gstr1hospital.cmbmonthname2.Text
        datefromgstr1.Text = gstr1hospital.DateTimePicker1from.Text
        datetogstr1.Text = gstr1hospital.DateTimePicker1to.Text
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

    End Sub

End Class
