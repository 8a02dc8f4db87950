' Builds a purchase report for a date range from purchaseentrydetailest into a grid, then exports
' the grid to an Excel workbook on the desktop or copies it into the reporta table for a print
' form. Button1 fills the grid according to the view chosen in cmbstockview, and Escape in the
' grid returns to the date-selection group box. Button4 and Button2 read whatever the grid holds,
' so they depend on Button1 having run first. All queries reuse the shared cmd, reader and cnt,
' and each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class purchasereportitemanddate

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox2.Show()
        GroupBox3.Show()
        DataGridView1registrationrpt.Show()
        GroupBox1.Hide()


        ' Clearing first makes a second run replace the rows instead of appending to them.
        DataGridView1registrationrpt.Rows.Clear()

        ' The view is chosen by exact match on the combo text, so any other text leaves the grid
        ' empty.
        If cmbstockview.Text = "Pur Summary Qty And Date" Then

            If chkpur.Checked = True Then

            End If

            If chkestpur.Checked = True Then
                ' OleDb binds ? placeholders by position, so the from date must be added before
                ' the to date.
                cmd = New OleDbCommand("select invdate,entryno,productname,saleqty,salefree from purchaseentrydetailest where invdate between ? and ? order by invdate asc", cnt)
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
                reader = cmd.ExecuteReader()
                While reader.Read()
                    ' Columns 4 to 6 are filled with zeros, the product name goes to column 3, and
                    ' qty and free go to columns 7 and 8. For example, entry 15 shows as "Est-15"
                    ' in column 1 and as 15 in column 2.
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), "Est-" & reader.Item(1), reader.Item(1), reader.Item(2), 0, 0, 0, reader.Item(3), reader.Item(4))

                End While
                reader.Close()

            End If

        End If

        If cmbstockview.Text = "Pur Summary Qty And Amt" Then

            If chkpur.Checked = True Then

            End If

            If chkestpur.Checked = True Then
                ' The first pass adds one placeholder row per distinct product, with dots and
                ' zeros, and the second pass fills in its totals.
                cmd = New OleDbCommand("select distinct productname from purchaseentrydetailest where invdate between ? and ?", cnt)
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
                reader = cmd.ExecuteReader()
                While reader.Read()
                    DataGridView1registrationrpt.Rows.Add(".", ".", ".", reader.Item(0), 0, 0, 0, 0, 0)

                End While
                reader.Close()

                Dim i As Integer

                ' Row i is matched to its own totals by the product name in column 3, and the qty,
                ' free and amount sums are written into columns 7, 8 and 9.
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(saleqty),sum(salefree),sum(amount) from purchaseentrydetailest where productname=? and invdate between ? and ?", cnt)
                    ' Concatenating with "" turns an empty cell into an empty string before it is
                    ' bound.
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(3).Value)
                    cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
                    cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1registrationrpt.Rows(i).Cells(7).Value = reader.Item(0)
                        DataGridView1registrationrpt.Rows(i).Cells(8).Value = reader.Item(1)
                        DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader.Item(2)

                    End While
                    reader.Close()

                Next

            End If
        End If

    End Sub

    Private Sub purchasereportitemanddate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both boxes start checked, so the estimate queries run without any user action.
        chkpur.Checked = True
        chkestpur.Checked = True

    End Sub

  
    Private Sub DataGridView1registrationrpt_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub DataGridView1registrationrpt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Escape undoes Button1's visibility changes and puts focus on the from-date picker so a
        ' new range can be entered.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            DateTimePicker1from.Select()

        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click



        Dim application As Microsoft.Office.Interop.Excel.Application
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet

        application = New Microsoft.Office.Interop.Excel.Application
        workbook = application.Workbooks.Add
        worksheet = Nothing

        Try

            worksheet = workbook.ActiveSheet

            worksheet.Name = "ExportedFromDatGrid"

            Dim iCol As Integer = 1
            Dim iRow As Integer = 1
            Dim iCounter As Integer = 0


            ' iCounter becomes 1 when any first-row cell is orange. In that case only the orange
            ' columns are exported; otherwise every column is. For example, if columns 3 and 7 are
            ' orange, the sheet gets just those two columns.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    iCounter = 1
                End If
            Next

            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    ' iRow is still 1 here, so the header texts land on sheet row 1.
                    If iRow = 1 Then
                        worksheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    iCol = iCol + 1
                End If
                If iCounter = 0 Then
                    If iRow = 1 Then
                        worksheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(i).HeaderText

                    End If
                    iCol = iCol + 1
                End If
            Next

            iCol = 1
            iRow = iRow + 1

            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' The orange test always looks at row 0, so the colouring on the first row
                    ' decides which columns are exported for every row.
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as the text "0.00" so that the sheet has no
                        ' gaps.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            iCol = iCol + 1
                        Else
                            worksheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If
                    End If
                    If iCounter = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            iCol = iCol + 1
                        Else
                            worksheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If

                    End If
                Next
                ' After each grid row, the column resets to 1 and the row advances, so data begins
                ' on sheet row 2.
                iCol = 1
                iRow = iRow + 1
            Next

            ' Label3's text becomes the file-name suffix on the desktop.
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_REPORT ITEM AND DATE-" & Label3.Text & ".xlsx")

            MessageBox.Show("Export Successfull-> PUR REPORT ITEM AND DATE")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The workbook is closed and Excel is quit even when the export fails.
            workbook.Close(False)
            application.Quit()
            workbook = Nothing
            application = Nothing
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        ' reporta is emptied first so the print form sees only the current grid.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' r5 takes the product (column 3), r6 the qty (column 7), r9 column 0 and r10 column
            ' 9. Column 9 is filled only by the Qty And Amt view.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r9,r10) values(?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Text)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(9).Value)
            cmd.ExecuteNonQuery()
        Next

        ' The print form is labelled with the chosen view's name and made an owned form of this
        ' one.
        printshow.Label1printshow.Text = cmbstockview.Text
        AddOwnedForm(printshow)
        printshow.Show()

    End Sub

    Private Sub cmbstockview_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbstockview.SelectedIndexChanged

    End Sub
End Class
