' Builds a per-product stock summary in DataGridView1registrationrpt and exports it to an Excel
' workbook. Button7_Click lists products, then for each one sums purchased and sold quantities and
' amounts from purchaseproperties and saleproperties, subtracts sales from purchases, and appends
' a totals row. Button1_Click walks the filled grid and writes headers and cells into a new
' worksheet saved to the desktop. The grid's click and key-up handlers show a picture for the
' current row's product name. All queries share the connection object's cnt, cmd and reader, so
' each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class stockreportproperties

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Dim image As Bitmap
    ''' <summary>
    ''' Exports the grid to STOCK_REPORT.xlsx on the desktop through Excel interop. Which columns
    ''' are written depends on the background colour of the first row's cells. Any failure is shown
    ''' in a message box, including an empty grid, where Rows(0) does not exist.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim excel As New Microsoft.Office.Interop.Excel.Application
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = excel.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"
            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            ' hide becomes 1 if at least one first-row cell is orange. In that case only the
            ' orange columns are exported; otherwise every column is.
            Dim hide As Integer = 0
            For i As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    hide = 1
                End If
            Next

            ' cellRowIndex stays 1 throughout this loop, so each header is written once and
            ' cellColumnIndex advances by one per exported column. Example: with five columns
            ' where columns 1 and 3 are orange, hide is 1 and their headers land in worksheet
            ' columns 1 and 2.
            For i As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    cellColumnIndex += 1
                End If
                If hide = 0 Then
                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If

                    cellColumnIndex += 1
                End If
            Next

            ' Data starts on worksheet row 2, back in column 1.
            cellColumnIndex = 1
            cellRowIndex += 1

            'Rows
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    ' The colour test always reads row 0, so each column's choice applies to every
                    ' row below it.
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as "0.00", so
                        ' the columns stay aligned with the headers.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex += 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If
                    End If
                    If hide = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex += 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If
                    End If
                Next

                'Setting next recrod
                cellColumnIndex = 1
                cellRowIndex += 1

            Next

            ' The file name is fixed, so every export targets the same desktop path.
            workbook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\STOCK_REPORT" + ".xlsx")
            MessageBox.Show("Export Successfull" + "-> " + "STOCK_REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success or failure, so the Excel instance started above is always asked to
            ' quit.
            excel.Quit()
            workbook = Nothing
            excel = Nothing
        End Try

    End Sub

    Private Sub stockreportproperties_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
    Dim pathname As String
    ''' <summary>
    ''' Running totals for the totals row. Button7_Click resets them on each run, so they cover only
    ''' the rows it has just loaded.
    ''' </summary>
    Dim purvalue, purqty As Decimal
    Dim saleqty, salevalue As Decimal
    Dim stockqty, stockvalue As Decimal
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Only the "ALL WITHOUT DATE" choice fills the grid. Any other choice leaves the grid
        ' unchanged, but the group box is still hidden.
        If cmbparty.Text = "ALL WITHOUT DATE" Then
            Dim i As Integer
            purqty = 0
            purvalue = 0
            saleqty = 0
            salevalue = 0
            stockqty = 0
            stockvalue = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Columns 0 to 3 receive product name, company name, hsncode and purtax, sorted by
            ' product name. Column 0 is the key used by every later query and by the picture
            ' lookup.
            connection.cmd = New OleDbCommand("select productname,companyname,hsncode,purtax from productname order by productname asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3))
            End While
            connection.reader.Close()
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                ' Each row runs four aggregate queries that match sidename to the product name.
                ' Quantity and amount from purchaseproperties go into cells 4 and 5, then quantity
                ' and amount from saleproperties go into cells 6 and 7.
                connection.cmd = New OleDbCommand("select sum(qtyper) from purchaseproperties where sidename=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@sidename", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader

                While connection.reader.Read
                    ' SUM returns a single row, which is null when the product has no records. In
                    ' that case the cell shows 0 and nothing is added to the running total.
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1registrationrpt.Rows(i).Cells(4).Value = 0
                    Else
                        DataGridView1registrationrpt.Rows(i).Cells(4).Value = connection.reader(0)
                        purqty = purqty + Val(connection.reader(0))
                    End If
                End While
                ' The reader is closed before the next command, so the shared connection can open
                ' a new one.
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select sum(totalamt) from purchaseproperties where sidename=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@sidename", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1registrationrpt.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1registrationrpt.Rows(i).Cells(5).Value = connection.reader(0)
                        purvalue = purvalue + Val(connection.reader(0))
                    End If
                End While

                connection.reader.Close()
                connection.cmd = New OleDbCommand("select sum(qtyper) from saleproperties where sidename=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@sidename", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1registrationrpt.Rows(i).Cells(6).Value = 0
                    Else
                        DataGridView1registrationrpt.Rows(i).Cells(6).Value = connection.reader(0)
                        saleqty = saleqty + Val(connection.reader(0))
                    End If
                End While

                connection.reader.Close()
                connection.cmd = New OleDbCommand("select sum(totalamt) from saleproperties where sidename=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@sidename", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1registrationrpt.Rows(i).Cells(7).Value = 0
                    Else
                        DataGridView1registrationrpt.Rows(i).Cells(7).Value = connection.reader(0)
                        salevalue = salevalue + Val(connection.reader(0))
                    End If
                End While
                connection.reader.Close()

                ' Stock is purchases minus sales. Example: 10 bought and 4 sold gives 6 in cell 8,
                ' and 500 bought against 300 sold gives 200 in cell 9. The result goes negative
                ' when sales exceed purchases.
                DataGridView1registrationrpt.Rows(i).Cells(8).Value = Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value) - Val(DataGridView1registrationrpt.Rows(i).Cells(6).Value)
                DataGridView1registrationrpt.Rows(i).Cells(9).Value = Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) - Val(DataGridView1registrationrpt.Rows(i).Cells(7).Value)

                DataGridView1registrationrpt.Rows(i).Cells(10).Value = "View...."
                stockqty = stockqty + Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value)
                stockvalue = stockvalue + Val(DataGridView1registrationrpt.Rows(i).Cells(9).Value)
            Next
            ' The totals row closes the list just filled, with the totals reset above.
            DataGridView1registrationrpt.Rows.Add("-", "-", "-", "Total :", purqty, purvalue, saleqty, salevalue, stockqty, stockvalue)
        End If
        ' Runs whatever the combo box holds; LinkLabel1 shows the group box again.
        GroupBox3.Hide()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox3.Show()
    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick

        ' Loads propertiespic\<product name>.jpg from the application folder and falls back to
        ' nopic.jpg. On the totals row, column 0 holds "-", so the fallback shows unless a file
        ' named -.jpg exists.
        If IO.File.Exists(Application.StartupPath & "\propertiespic\" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & ".jpg") = True Then
            PictureBox1.Load(Application.StartupPath & "\propertiespic\" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & ".jpg")
        Else
            PictureBox1.Load(Application.StartupPath & "\propertiespic\" & "nopic.jpg")
        End If
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Repeats the click handler's lookup when a key is released, so moving through rows with the
    ''' keyboard also updates the picture.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        If IO.File.Exists(Application.StartupPath & "\propertiespic\" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & ".jpg") = True Then
            PictureBox1.Load(Application.StartupPath & "\propertiespic\" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & ".jpg")
        Else
            PictureBox1.Load(Application.StartupPath & "\propertiespic\" & "nopic.jpg")
        End If
    End Sub
End Class
