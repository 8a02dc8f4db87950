' Builds a per-registration billing report for a date range and exports it to Excel. Three
' handlers fill the main grid the same way: Button2 loads every registration in the range, while
' Button1 and Button7 load only the registration id in TextBox1. Each row gets the registration
' fee, then the summed sample charges, then the summed OPD bill charges, and from these its
' billed, received and due columns and the running totals. Typing in the search box fills a second
' grid of matching patients, and pressing Enter there copies the chosen id into TextBox1 and moves
' focus to Button7. The command, reader and connection are shared by every handler, so each reader
' is closed before the next query runs on the same connection.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel

Public Class patientopbbillwise

    ''' <summary>
    ''' Paid amounts for the row being processed. They are set by the three per-row queries and
    ''' added together when that row's received column is computed. If more than one source row is
    ''' read, the last one read wins.
    ''' </summary>
    Private regrec As Decimal
    Private samplerec As Decimal
    Private opdbillrec As Decimal
    Private moneyrec As Decimal

    ''' <summary>
    ''' Fills the report for every registration dated within the two pickers. It takes two passes:
    ''' first it adds the registration rows, then it queries the charges for each row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Totals start from zero because each row adds its share to them with Val further
            ' down.
            txttotal.Text = 0
            txtreceiptamt.Text = 0
            txtduesamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Dates are written as #MM-dd-yyyy# literals, so the month comes first whatever the
            ' machine's culture. BETWEEN includes both end dates, and rows are listed with the
            ' highest regid first.
            cmd = New OleDbCommand("select regdate,entrytime,regid,regbillno,namepatient,age,sex,mob1,address1,patienttype from registration where regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "# order by regid desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Grid columns 0 to 9 hold the registration fields. Column 10 holds the total
                ' billed, 11 the amount received and 12 the dues. Columns 13 to 15 hold the
                ' registration, sample and OPD charges, and all six start at zero.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), 0, 0, 0, 0, 0, 0)
            End While
            reader.Close()

            ' Every query below matches on regid (cell 2) and regbillno (cell 3), and filters the
            ' same date range on each table's own date column.
            For item As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDbCommand("select viewfee,paidfee from registration where regid=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  regdate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' When viewfee is null, both the fee and the paid amount count as zero, and
                    ' paidfee is not read.
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = 0
                        regrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = reader(0)
                        regrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                ' A SUM query with no matching rows still returns one row holding nulls, so the
                ' DBNull branch is what turns "no samples" into zero.
                cmd = New OleDbCommand("select sum(netamt),sum(paidamt) from sampleentry where patientregno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  receivedate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = 0
                        samplerec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = reader(0)
                        samplerec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                ' OPD charge is net of discount: rows of 1000 total and 100 discount and of 500
                ' total and 0 discount give 1400.
                cmd = New OleDbCommand("select sum(totalamt-totaldis),sum(totalpay) from opdbillshort where regno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  opddate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = 0
                        opdbillrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = reader(0)
                        opdbillrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                ' Billed total is the sum of the three charge cells read back with Val. For
                ' example, a fee of 200, samples of 500 and OPD of 300 give 1000.
                DataGridView1registrationrpt.Rows(item).Cells(10).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(13).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(14).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(15).Value)

                ' Received comes from the Decimal fields, not from grid cells, so it relies on the
                ' three queries above having just run for this row.
                DataGridView1registrationrpt.Rows(item).Cells(11).Value = regrec + samplerec + opdbillrec

                ' Dues are billed minus received: 1000 billed with 700 received leaves 300.
                DataGridView1registrationrpt.Rows(item).Cells(12).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value) - Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)

                ' Each text box is re-parsed with Val and written back, so after the loop it holds
                ' the total over all rows.
                txttotal.Text = Val(txttotal.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value)
                txtreceiptamt.Text = Val(txtreceiptamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)
                txtduesamt.Text = Val(txtduesamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(12).Value)

            Next
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the grid to a new workbook and saves it as OPD_REPORT.xlsx on the user's desktop.
    ''' Excel is closed whether the export succeeds or fails.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlApp As New Excel.Application
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add
        Dim xlWorkSheet As Excel.Worksheet = Nothing
        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"
            Dim r As Integer = 1
            Dim c As Integer = 1
            Dim tm As Integer = 0
            ' tm becomes 1 if any cell of the first row has an orange back color. In that case
            ' only the orange-marked columns are exported; otherwise every column is.
            For q As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(q).Style.BackColor = Color.Orange Then
                    tm = 1
                End If
            Next
            ' Row 1 of the sheet receives the headers. When tm is 0 no first-row cell is orange,
            ' so only the second branch runs and each header is written once.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If r = 1 Then
                        xlWorkSheet.Cells(r, c) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    c = c + 1
                End If
                If tm = 0 Then
                    If r = 1 Then
                        xlWorkSheet.Cells(r, c) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    c = c + 1
                End If
            Next
            c = 1
            r = r + 1
            ' Data starts on sheet row 2, and c restarts at 1 for every grid row so the columns
            ' line up under their headers.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' The column test reads the first row's color, not row i's, so a column is
                    ' kept or dropped for all rows at once.
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as the text "0.00"; other values are written
                        ' through ToString, so they reach the sheet as text.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(r, c) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            c = c + 1
                        Else
                            xlWorkSheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If
                    If tm = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(r, c) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            c = c + 1
                        Else
                            xlWorkSheet.Cells(r, c) = "0.00"

                            c = c + 1
                        End If
                    End If
                Next
                c = 1
                r = r + 1
            Next
            ' With alerts off, SaveAs replaces an existing OPD_REPORT.xlsx without asking.
            xlApp.DisplayAlerts = False
            xlWorkBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\OPD_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> OPD REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The workbook is closed without saving again, and Excel is told to quit even after an
            ' error.
            xlWorkBook.Close(False)
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same report as Button2_Click, limited to the registration id typed in TextBox1 within the
    ''' date range.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txttotal.Text = 0
            txtreceiptamt.Text = 0
            txtduesamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select regdate,entrytime,regid,regbillno,namepatient,age,sex,mob1,address1,patienttype from registration where regid=? and regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "# order by regid desc", cnt)
            ' OleDb binds parameters by position, not by name, so this value fills the single ?
            ' placeholder. The dates are still inlined into the query text.
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), 0, 0, 0, 0, 0, 0)
            End While
            reader.Close()

            ' Same per-row steps as in Button2_Click: fee, then samples, then OPD, then billed,
            ' received and dues, then the running totals.
            For item As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDbCommand("select viewfee,paidfee from registration where regid=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  regdate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = 0
                        regrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = reader(0)
                        regrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(netamt),sum(paidamt) from sampleentry where patientregno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  receivedate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = 0
                        samplerec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = reader(0)
                        samplerec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(totalamt-totaldis),sum(totalpay) from opdbillshort where regno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  opddate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = 0
                        opdbillrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = reader(0)
                        opdbillrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()
                DataGridView1registrationrpt.Rows(item).Cells(10).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(13).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(14).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(15).Value)

                DataGridView1registrationrpt.Rows(item).Cells(11).Value = regrec + samplerec + opdbillrec

                DataGridView1registrationrpt.Rows(item).Cells(12).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value) - Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)

                txttotal.Text = Val(txttotal.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value)
                txtreceiptamt.Text = Val(txtreceiptamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)
                txtduesamt.Text = Val(txtduesamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(12).Value)

            Next
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Re-runs the patient search on every keystroke. The combo text picks the column to match
    ''' (MOB, NAME or ADDRESS), and any other value leaves the list empty.
    ''' </summary>
    Private Sub txtsearchname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchname.TextChanged
        ' The list is shown before the query runs, so it stays visible even when nothing matches.
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then

                ' The search text is wrapped in % on both sides, so it matches anywhere in the
                ' mobile number. DISTINCT removes repeated name, address, id and mobile
                ' combinations within the date range.
                cmd = New OleDbCommand("select distinct namepatient,address1,regid,mob1 from registration where MOB1 like ? and regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "#", cnt)
                cmd.Parameters.AddWithValue("?", "%" + txtsearchname.Text + "%")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))

                End While
                reader.Close()
            End If
            If cmbsearchtype.Text = "NAME" Then

                cmd = New OleDbCommand("select distinct namepatient,address1,regid,mob1 from registration where namepatient like ? and regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "#", cnt)
                cmd.Parameters.AddWithValue("?", "%" + txtsearchname.Text + "%")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))

                End While
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then

                cmd = New OleDbCommand("select distinct namepatient,address1,regid,mob1 from registration where address1 like ? and regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "#", cnt)
                cmd.Parameters.AddWithValue("?", "%" + txtsearchname.Text + "%")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))

                End While
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub patientopbbillwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The search list stays hidden until the user types in the search box.
        DataGridView2accountname.Hide()
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub
    ''' <summary>
    ''' Pressing Enter picks the current search row as the registration to report on. Other keys do
    ''' nothing here.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Cell 2 holds regid; Val makes it numeric before it becomes the parameter used by
            ' Button7_Click.
            TextBox1.Text = Val(DataGridView2accountname.CurrentRow.Cells(2).Value)
            ' Setting this text raises TextChanged again, which shows and refills the search list
            ' using the chosen name; Button7_Click hides it once more.
            txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value

            Button7.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Runs the single-registration report for TextBox1 after hiding the search list, which is the
    ''' step reached by pressing Enter in that list.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView2accountname.Hide()
        Try
            txttotal.Text = 0
            txtreceiptamt.Text = 0
            txtduesamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select regdate,entrytime,regid,regbillno,namepatient,age,sex,mob1,address1,patienttype from registration where regid=? and regdate between #" + (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) + "# and #" + (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) + "# order by regid desc", cnt)
            ' The positional parameter takes the id copied in from the search list or typed by the
            ' user. Text that is not a valid regid makes the query fail, and the Catch shows the
            ' message.
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), 0, 0, 0, 0, 0, 0)
            End While
            reader.Close()

            ' Per-row steps are the same as in Button2_Click, so a change to the column layout or
            ' the queries must be made in all three handlers.
            For item As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDbCommand("select viewfee,paidfee from registration where regid=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  regdate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = 0
                        regrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(13).Value = reader(0)
                        regrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                cmd = New OleDbCommand("select sum(netamt),sum(paidamt) from sampleentry where patientregno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  receivedate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = 0
                        samplerec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(14).Value = reader(0)
                        samplerec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                cmd = New OleDbCommand("select sum(totalamt-totaldis),sum(totalpay) from opdbillshort where regno=" & DataGridView1registrationrpt.Rows(item).Cells(2).Value & " and regbillno=" & DataGridView1registrationrpt.Rows(item).Cells(3).Value & " and  opddate between #" & (DateTimePicker1start.Value.ToString("MM-dd-yyyy")) & "# and #" & (DateTimePicker1end.Value.ToString("MM-dd-yyyy")) & "# ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = 0
                        opdbillrec = 0
                    Else
                        DataGridView1registrationrpt.Rows(item).Cells(15).Value = reader(0)
                        opdbillrec = If(IsDBNull(reader(1)), 0D, CDec(reader(1)))
                    End If
                End While
                reader.Close()

                DataGridView1registrationrpt.Rows(item).Cells(10).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(13).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(14).Value) + Val(DataGridView1registrationrpt.Rows(item).Cells(15).Value)

                ' As in the other handlers, received depends on the fields set by the three
                ' queries just above for this same row.
                DataGridView1registrationrpt.Rows(item).Cells(11).Value = regrec + samplerec + opdbillrec

                DataGridView1registrationrpt.Rows(item).Cells(12).Value = Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value) - Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)

                txttotal.Text = Val(txttotal.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(10).Value)
                txtreceiptamt.Text = Val(txtreceiptamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(11).Value)
                txtduesamt.Text = Val(txtduesamt.Text) + Val(DataGridView1registrationrpt.Rows(item).Cells(12).Value)

            Next
        Catch ex As Exception
            ' The reader is closed here so that the next run of any handler can open a new reader
            ' on the shared connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
