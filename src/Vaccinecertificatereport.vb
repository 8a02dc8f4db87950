' Reports vaccine certificate entries. On load, the vaccine combo is filled with the distinct
' vaccine names found in vaccinecerentry. The search button loads entries in the chosen date range
' into DataGridView1, either for every vaccine or for one. The export button copies the grid into
' a new Excel workbook and saves it on the desktop. The export reads cells by the positions the
' search writes them in, so the query's column order and the grid's column order must stay in
' step.
Imports System.Data.OleDb
Imports System.Reflection
Imports Microsoft.Office.Interop


Public Class Vaccinecertificatereport


    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The exact text "ALL" skips the vaccine filter. Any other text, including a name typed
        ' rather than picked, must match vaccinename exactly.
        If cmbsearchtype.Text = "ALL" Then
            Try
                ' Clearing first makes each search replace the previous result instead of
                ' appending to it.
                DataGridView1.Rows.Clear()

                ' The dates are spliced in as Access date literals in month-day-year order, so day
                ' 5 of month 3 becomes #03-05- followed by the year. BETWEEN includes both ends.
                ' The eight selected columns fix the cell indexes the export relies on: 1 is
                ' entryno, 4 is passportno and 6 is expdate.
                cmd = New OleDbCommand("select regno,entryno,entrydate,patinetname,passportno,batchno,expdate,vaccinename from vaccinecerentry where entrydate between #" & (DateTimePicker1start.Value).ToString("MM-dd-yyyy") & "# and #" & (DateTimePicker1end.Value).ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else

            Try
                DataGridView1.Rows.Clear()

                ' OleDb binds ? placeholders by position, so the single parameter added below
                ' fills the one ? and its name plays no part in matching.
                cmd = New OleDbCommand("select regno,entryno,entrydate,patinetname,passportno,batchno,expdate,vaccinename from vaccinecerentry where vaccinename=? and entrydate between #" & (DateTimePicker1start.Value).ToString("MM-dd-yyyy") & "# and #" & (DateTimePicker1end.Value).ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("@vaccinename", cmbsearchtype.Text)
                reader = cmd.ExecuteReader

                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlApp As Microsoft.Office.Interop.Excel._Application = New Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"

            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1

            Dim c As Integer
            ''Special For the Discount
            Dim Dis As Integer = 0
            ' Dis becomes 1 when any cell in the grid's first row has an orange background. In
            ' that case only orange-marked columns are exported; otherwise every column is.
            For x = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(x).Style.BackColor = Color.Orange Then
                    Dis = 1
                End If

            Next
            '' Export Header 
            For x = 0 To DataGridView1.Columns.Count - 1
                ' In orange mode only marked columns get a header. For example, marked columns 1
                ' and 3 land in A1 and B1. StartRow is still 1 in this loop, so the inner test
                ' always passes.
                If DataGridView1.Rows(0).Cells(x).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns.Item(x).HeaderText

                    End If
                    StartCol += 1
                End If
                If Dis = 0 Then
                    If StartRow = 1 Then

                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns.Item(x).HeaderText
                    End If
                    StartCol += 1
                End If
            Next
            ' The column counter returns to A and the data starts on row 2, under the headers.
            StartCol = 1
            StartRow += 1


            For y = 0 To DataGridView1.Rows.Count - 1
                For x = 0 To DataGridView1.Columns.Count - 1
                    ' The mark is read from row 0 for every row, so the same columns are exported
                    ' throughout. Column 1 gets a leading apostrophe so Excel stores it as text.
                    If DataGridView1.Rows(0).Cells(x).Style.BackColor = Color.Orange Then
                        If DataGridView1.Rows(y).Cells(x).Value <> Nothing Then
                            If x = 1 Then
                                xlWorkSheet.Cells(StartRow, StartCol) = "'" & DataGridView1.Rows(y).Cells(x).Value.ToString

                                StartCol += 1
                            Else
                                xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(y).Cells(x).Value.ToString

                                StartCol += 1
                            End If
                        Else
                            ' An empty cell is written as "0.00" so later values stay under their
                            ' own headers.
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"

                            StartCol += 1
                        End If

                    End If
                    If Dis = 0 Then
                        If DataGridView1.Rows(y).Cells(x).Value <> Nothing Then
                            ' In a full export, indexes 1, 4 and 6 (entryno, passportno, expdate)
                            ' are prefixed with an apostrophe. This keeps Excel from turning them
                            ' into numbers or dates and keeps any leading zeros.
                            If x = 1 Or x = 4 Or x = 6 Then
                                xlWorkSheet.Cells(StartRow, StartCol) = "'" & DataGridView1.Rows(y).Cells(x).Value.ToString

                                StartCol += 1
                            Else
                                xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(y).Cells(x).Value.ToString

                                StartCol += 1
                            End If
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"

                            StartCol += 1
                        End If
                    End If
                Next

                StartCol = 1
                StartRow += 1

            Next

            ' The workbook is always saved under the same name in the user's desktop folder.
            xlWorkBook.SaveAs(Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\Vaccinecertificate Report.xlsx")
            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This block runs after success or error. Closing with False discards any unsaved
            ' changes, and Quit ends the Excel instance started at the top of this handler.
            xlWorkBook.Close(False)
            xlApp.Quit()
            xlWorkSheet = Nothing
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Vaccinecertificatereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo lists each vaccine name once, taken from the entries already stored.
        cmd = New OleDbCommand("select distinct vaccinename from vaccinecerentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbsearchtype.Items.Add(reader(0))
        End While
        reader.Close()
    End Sub
End Class
