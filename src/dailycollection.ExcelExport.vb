' Fills a grid with collection rows from the receipttype, ipdservice and sampledetails tables for
' a date range, either for every test or for the one name picked in cmbtestname, and adds a
' closing total row. Each grid row is then enriched by lookups on its cell 10 value. The grid can
' also be exported to an Excel workbook on the desktop. Two radio buttons switch which set of
' filter controls is visible. The shared connection.cmd and connection.reader are reused for every
' query, so each reader is closed before the next ExecuteReader.
Imports System.Data.OleDb

Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Running total of the amount column (cell 4). It is reset to 0 at the start of each Button5
    ''' click and written into the final total row.
    ''' </summary>
    Dim recsmt As Decimal

    ''' <summary>
    ''' Copies the grid into a new workbook. The header goes in row 1 and grid rows start at row 2.
    ''' A column is exported only if it passes the colour test described below.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        ' Created before the Try so that the Finally block can always call Quit, even when the
        ' export fails part way.
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Add
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            ws = wb.ActiveSheet
            ws.Name = "ExportedFromDatGrid"
            Dim row As Int32 = 1
            Dim col As Int32 = 1

            ' Set to 1 if any cell in the grid's first row has an orange back colour. In that case
            ' only orange columns are exported; otherwise every column is. Because orange implies
            ' orangeheader = 1, the two If blocks below never both fire for one column.
            Dim orangeheader As Int32 = 0
            For j As Int32 = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    orangeheader = 1
                End If
                Next

            'header
            For j As Int32 = 0 To datagrideview1.Columns.Count - 1
                ' Example: with five columns where only columns 1 and 3 of row 0 are orange, their
                ' headers land in Excel columns 1 and 2 and the others are skipped. The row = 1
                ' test is always true in this loop.
                If datagrideview1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If row = 1 Then
                        ws.Cells(row, col) = datagrideview1.Columns(j).HeaderText
                    End If
                    col += 1
                End If

                If orangeheader = 0 Then
                    If row = 1 Then
                        ws.Cells(row, col) = datagrideview1.Columns(j).HeaderText
                    End If
                    col += 1
                End If
            Next
            ' Resets col so the first data row starts again at Excel column 1.
            col = 1
            row += 1
            '''''Export data
            For i As Int32 = 0 To datagrideview1.Rows.Count - 1
                For j As Int32 = 0 To datagrideview1.Columns.Count - 1
                    ' The colour of row 0, not row i, decides each column. This keeps data cells
                    ' under the same headers chosen above.
                    If datagrideview1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text
                        ' 0.00, so its column never shifts.
                        If datagrideview1.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(row, col) = datagrideview1.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            ws.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If
                    If orangeheader = 0 Then
                        If datagrideview1.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(row, col) = datagrideview1.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            ws.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If

                Next
                col = 1
                row += 1
            Next

            ' Saved as .xlsx in the current user's Desktop folder.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\ INCOME_EXPENSES REPROT" & ".xlsx")

            MessageBox.Show("Export Successfull-> INCOME_EXPENSES REPROT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quits Excel whether the save succeeded or threw.
            app.Quit()
            wb = Nothing
            app = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Shows PictureBox1 only while CheckBox1 is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked) Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Shows the date-range controls and hides the test-name picker and Button5. RadioButton2 does
    ''' the exact reverse.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked = True) Then
            Me.ComboBox1.Show()
            Me.datetimepicker1start.Show()
            Me.DateTimePicker1end.Show()
            Me.Button1.Show()
            Me.Label2.Show()
            cmbtestname.Hide()
            Button5.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Hiding the date pickers does not change their Value, so Button5 still filters by the last
    ''' range they held.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If (RadioButton2.Checked = True) Then
            cmbtestname.Show()
            Button5.Show()
            Me.ComboBox1.Hide()
            Me.datetimepicker1start.Hide()
            Me.DateTimePicker1end.Hide()
            Me.Button1.Hide()
            Me.Label2.Hide()
        End If
    End Sub

  
    ''' <summary>
    ''' Rebuilds the grid from scratch. The "ALL TEST" text selects the unfiltered branch; any other
    ''' text filters receipts by servicename and samples by testname.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If (cmbtestname.Text = "ALL TEST") Then
            Try
                ' Clearing the grid and the total first means a repeated click does not double the
                ' rows.
                datagrideview1.Rows.Clear()
                Me.recsmt = 0
                'all test receivedate 
                connection.cmd = New OleDbCommand("select receiptdate,entryno,servicename,patientname,amount,regno from receipttype where receiptdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                ' Dates are embedded month-first inside # delimiters as Access-style date
                ' literals, and BETWEEN includes both end dates.
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    ' Receipt rows: cell 4 holds the amount and cell 10 holds regno, which the
                    ' lookups below use as their key.
                    datagrideview1.Rows.Add(connection.reader(0), "MONEY REC-" & connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), 0, "", 0, 0, 0, connection.reader(5))
                End While
                connection.reader.Close()

                'all test ipddate
                connection.cmd = New OleDbCommand("select servicedate,ipdno,patientname,receiveamt,doctocrname from ipdservice where servicedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and receiveamt>0", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    ' IPD rows carry twelve values. Appending " " turns the date into text, ipdno
                    ' goes into cell 10 and the doctor name into cell 11. Only rows with
                    ' receiveamt > 0 are read.
                    datagrideview1.Rows.Add(connection.reader(0) & " ", "IPD NO-" & connection.reader(1), "IPD_SERVICE", connection.reader(2), connection.reader(3), 0, 0, 0, 0, 0, connection.reader(1), connection.reader(4))
                End While
                connection.reader.Close()

                'all test sampledetails
                connection.cmd = New OleDbCommand("select entrydate,idno,testname,patientname,receivetestamt from sampledetails where entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and receivetestamt>0", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    ' Sample rows carry eleven values: idno lands in cell 9, and cell 10 gets 0,
                    ' so the lookups below run with 0 as their key.
                    datagrideview1.Rows.Add(connection.reader(0) & " ", "SAMPLE_REC-" & connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), 0, 0, 0, 0, connection.reader(1), 0)
                End While
                connection.reader.Close()


                'consultent code for search in the registration table
                For i As Integer = 0 To datagrideview1.Rows.Count - 1
                    ' In this branch the total is summed from the grid's amount cells after all
                    ' three queries have filled it.
                    Me.recsmt += datagrideview1.Rows(i).Cells(4).Value

                    ' Cell 11 takes the consultant of the registration whose regid equals cell 10.
                    ' If several rows match, the last one read wins; if none match, the cell keeps
                    ' its earlier value.
                    connection.cmd = New OleDbCommand("select consltant from registration where regid=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regid", datagrideview1.Rows(i).Cells(10).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While (connection.reader.Read())
                        datagrideview1.Rows(i).Cells(11).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    'username and entrytime code for search in the moneyreceiptamt table
                    connection.cmd = New OleDbCommand("select username,entrytime from moneyreceiptamt where regno=?", connection.cnt)
                    ' Cells 12 and 13 take username and entrytime from moneyreceiptamt rows
                    ' matching cell 10, again keeping the last row read.
                    connection.cmd.Parameters.AddWithValue("@regno", datagrideview1.Rows(i).Cells(10).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While (connection.reader.Read())
                        datagrideview1.Rows(i).Cells(12).Value = connection.reader(0)
                        datagrideview1.Rows(i).Cells(13).Value = connection.reader(1)
                    End While
                    connection.reader.Close()
                Next
                Dim row1 = datagrideview1.Rows
                ' Added after the lookup loop so the total row itself is never looked up. Cells
                ' beyond the fifth are left empty.
                row1.Add(New Object() {"", "", "", "Total Amount :", recsmt})


                GroupBox1.Hide()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        Else

            'cash and online

            Try
                ' Single-name branch: IPD rows are not queried here, and the sample query has no
                ' receivetestamt > 0 condition.
                datagrideview1.Rows.Clear()
                Me.recsmt = 0
                'single test receivedate 
                connection.cmd = New OleDbCommand("select receiptdate,entryno,servicename,patientname,amount,regno from receipttype where servicename=? and receiptdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                ' Only the name is bound as a parameter; the dates are still embedded as literals
                ' in the SQL text.
                connection.cmd.Parameters.AddWithValue("@servicename", cmbtestname.Text)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    ' Here the entry number is added without the MONEY REC- prefix used in the ALL
                    ' TEST branch.
                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), 0, "", 0, 0, 0, connection.reader(5))
                    ' In this branch recsmt is summed as rows are read, here and in the sample
                    ' rows loop below.
                    recsmt += connection.reader(4)
                End While
                connection.reader.Close()

                'single test sampledetails
                connection.cmd = New OleDbCommand("select entrydate,idno,testname,patientname,receivetestamt from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    datagrideview1.Rows.Add(connection.reader(0) & " ", "SAMPLE_REC-" & connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), 0, 0, 0, 0, connection.reader(1), 0)
                    recsmt += connection.reader(4)
                End While
                connection.reader.Close()

                'consultent code for search in the registration table
                For i As Integer = 0 To datagrideview1.Rows.Count - 1
                    connection.cmd = New OleDbCommand("select consltant from registration where regid=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regid", datagrideview1.Rows(i).Cells(10).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While (connection.reader.Read())
                        datagrideview1.Rows(i).Cells(11).Value = connection.reader(0)
                    End While
                    connection.reader.Close()

                    'username and entrytime code for search in the moneyreceiptamt table
                    connection.cmd = New OleDbCommand("select username,entrytime from moneyreceiptamt where regno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regno", datagrideview1.Rows(i).Cells(10).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While (connection.reader.Read())
                        datagrideview1.Rows(i).Cells(12).Value = connection.reader(0)
                        datagrideview1.Rows(i).Cells(13).Value = connection.reader(1)
                    End While
                    connection.reader.Close()
                Next
                Dim row1 = datagrideview1.Rows
                ' Same closing total row as the ALL TEST branch, using the total summed while
                ' reading.
                row1.Add(New Object() {"", "", "", "Total Amount :", recsmt})


                ' Val returns 0 for text without a leading number, so blank boxes add nothing. For
                ' example, "120", "", "abc", "30" and "" total 150.
                txtcashtotal.Text = Val(txtregcash.Text) + Val(txtsamplecash.Text) + Val(txtadvreccash.Text) + Val(txtopdbillcash.Text) + Val(txtdischargecash.Text)
                txtonlinetotal.Text = Val(txtopdregonline.Text) + Val(txtonlinerecsample.Text) + Val(txtadvreconline.Text) + Val(txtopdbillonline.Text) + Val(txtdischargeonline.Text)
                GroupBox1.Hide()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If
    End Sub
End Class
