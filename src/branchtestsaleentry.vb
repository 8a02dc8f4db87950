' Builds a commission report for test samples entered between two dates, for all labs or for one
' selected account, and then exports or prints it. Load and the two radio buttons fill the account
' combo from accountnameentry. Button7 fills the grid from sampledetails and adds a commission per
' row plus a closing total row. Button2 exports the grid to Excel, and Button3 copies it into
' reporta for printing, so both should run after Button7. All handlers reuse the shared cmd,
' reader and cnt objects, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class branchtestsaleentry
    ''' <summary>
    ''' Running commission sum for the report, reset to 0 at the start of each Button7 run; for
    ''' example, rows with commissions 50, 0 and 30 give 80 in the total row.
    ''' </summary>
    Dim totalcommission As Decimal
    ''' <summary>
    ''' Loads BRANCH accounts (distinct) and then PERSON accounts into one list, so the combo holds
    ''' both groups until a radio button narrows it.
    ''' </summary>
    Private Sub branchtestsaleentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='BRANCH'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctortname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctortname.Items.Add(reader(0))
            End While
            reader.Close()
            ' Each settingoption row overwrites both radio captions, so the last row read decides
            ' the labels.
            cmd = New OleDbCommand("select testnamehositalrt2,testnamehositalrt3 from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                RadioButton3lab.Text = reader(0)
                RadioButton1person.Text = reader(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The exact text "ALL" skips the lab filter; any other text is matched against labname.
        If cmbdoctortname.Text = "ALL" Then
            Try
                totalcommission = 0
                datagrideview1.Rows.Clear()
                ' Dates are formatted MM-dd-yyyy inside # delimiters to form date literals, and
                ' BETWEEN includes both end dates.
                cmd = New OleDbCommand("select idno,entrydate,testname,labname,testcharge from sampledetails where entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    datagrideview1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                End While
                reader.Close()
                ' The grid holds only data rows here, because the total row is added after this
                ' loop.
                For j As Integer = 0 To datagrideview1.Rows.Count - 1
                    cmd = New OleDbCommand("select testamt from commissionentry where accountname=? and testname=?", cnt)
                    ' OleDb parameters are positional, so the labname (cell 3) must be added
                    ' before the testname (cell 2) to match the order of the two ? marks; the "" &
                    ' prefix turns an empty cell into an empty string.
                    cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(3).Value)
                    cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    ' If several commission rows match, the last one read stays in cell 5; if none
                    ' match, cell 5 keeps whatever it already held.
                    While (reader.Read)
                        If IsDBNull(reader(0)) Then
                            datagrideview1.Rows(j).Cells(5).Value = 0
                        Else
                            datagrideview1.Rows(j).Cells(5).Value = reader(0)
                        End If
                    End While
                    reader.Close()
                    ' Val reads the leading number from the cell text, so a commission of 50 adds
                    ' 50 to the running sum.
                    totalcommission = totalcommission + Val(datagrideview1.Rows(j).Cells(5).Value)
                Next
                ' The total row sits in the same columns as the data, with "Total " under the
                ' charge column and the sum under the commission column; export and print copy it
                ' like any other row.
                datagrideview1.Rows.Add("-", "-", "-", "-", "Total ", totalcommission)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                totalcommission = 0
                datagrideview1.Rows.Clear()
                ' Same query as the ALL branch, with labname bound as the first positional
                ' parameter before the inline date literals.
                cmd = New OleDbCommand("select idno,entrydate,testname,labname,testcharge from sampledetails where labname=? and entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbdoctortname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    datagrideview1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                End While
                reader.Close()
                For j As Integer = 0 To datagrideview1.Rows.Count - 1
                    cmd = New OleDbCommand("select testamt from commissionentry where accountname=? and testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(3).Value)
                    cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    While (reader.Read)
                        If IsDBNull(reader(0)) Then
                            datagrideview1.Rows(j).Cells(5).Value = 0
                        Else
                            datagrideview1.Rows(j).Cells(5).Value = reader(0)
                        End If
                    End While
                    reader.Close()
                    totalcommission = totalcommission + Val(datagrideview1.Rows(j).Cells(5).Value)
                Next
                datagrideview1.Rows.Add("-", "-", "-", "-", "Total ", totalcommission)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Starts an Excel instance through interop; the Finally block quits it even when export
        ' fails.
        Dim xcelapp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xcelappworkbooks As Microsoft.Office.Interop.Excel.Workbook = xcelapp.Workbooks.Add(Type.Missing)
        Dim xcelsheets As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            ' Add table headers going cell by cell
            xcelsheets = xcelappworkbooks.ActiveSheet()
            xcelsheets.Name = "ExportedFromDatGrid"
            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1
            Dim Allowcol As Integer = 0

            ' Allowcol becomes 1 if any cell in the first grid row has an orange background; with
            ' an empty grid, Rows(0) throws and the Catch shows the message.
            For j As Integer = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    Allowcol = 1
                End If
            Next
            ' With Allowcol 1, only the orange columns get headers; with Allowcol 0, every column
            ' does, and the two If blocks never both run for a column.
            For Col As Integer = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(Col).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xcelsheets.Cells(StartRow, StartCol) = datagrideview1.Columns(Col).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If
                If Allowcol = 0 Then
                    If StartRow = 1 Then
                        xcelsheets.Cells(StartRow, StartCol) = datagrideview1.Columns(Col).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If
            Next

            StartCol = 1
            StartRow += 1

            For Rows As Integer = 0 To datagrideview1.Rows.Count - 1
                For Col As Integer = 0 To datagrideview1.Columns.Count - 1
                    ' Column selection is always decided by row 0's colours, so every exported row
                    ' has the same columns as the header row.
                    If datagrideview1.Rows(0).Cells(Col).Style.BackColor = Color.Orange Then
                        If datagrideview1.Rows(Rows).Cells(Col).Value <> Nothing Then

                            ' Cells that do not compare equal to Nothing are written as text; the
                            ' others become "0.00" so the exported columns stay aligned.
                            xcelsheets.Cells(StartRow, StartCol) = datagrideview1.Rows(Rows).Cells(Col).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            xcelsheets.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If

                    End If
                    If Allowcol = 0 Then
                        If datagrideview1.Rows(Rows).Cells(Col).Value <> Nothing Then

                            xcelsheets.Cells(StartRow, StartCol) = datagrideview1.Rows(Rows).Cells(Col).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            xcelsheets.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If
                    End If
                Next

                StartCol = 1
                StartRow += 1
            Next
            ' Saves to COMMISSION_REPORT.xlsx on the current user's desktop, using the same file
            ' name on every export.
            xcelappworkbooks.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "COMMISSION_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> COMMISSION REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            xcelapp.Quit()
            xcelappworkbooks = Nothing
            xcelapp = Nothing
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub RadioButton3lab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3lab.CheckedChanged
        ' Replaces the combo list with BRANCH accounts only; unlike Load, this query does not use
        ' distinct.
        cmbdoctortname.Items.Clear()
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BRANCH'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbdoctortname.Items.Add(reader(0))
        End While
        reader.Close()
    End Sub

    Private Sub RadioButton1person_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1person.CheckedChanged
        ' Replaces the combo list with PERSON accounts only.
        cmbdoctortname.Items.Clear()
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbdoctortname.Items.Add(reader(0))
        End While
        reader.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Empties reporta first, so the print form reads only the rows of this report.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j As Integer = 0 To datagrideview1.Rows.Count - 1
            ' Each grid row, the total row included, becomes one reporta record: r1–r7 hold the
            ' company header from homepage, and r8–r13 hold grid cells 0–5 as text.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13) values(?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(5).Value)
            cmd.ExecuteNonQuery()
        Next
        ' Sets the print form's label to "labtestreport" before showing it, which is how printshow
        ' is told which report to display.
        printshow.Label1printshow.Text = "labtestreport"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
End Class
