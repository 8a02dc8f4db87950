' Shows a GSTR-1 HSN summary in DataGridView1, exports it to an Excel workbook on the desktop, and
' drills into the sale and return lines behind one HSN code. On load it copies the month and
' period from the gstr1hospital form and fills the invoice-type labels from inv_type. The month
' combo can reset the date pickers, and saleinfohsn uses those pickers as its query range when
' Shift is pressed on a summary row. All database access goes through the class-level cmd, reader
' and cnt objects. Each step closes its reader before the next command runs on the same
' connection.
Imports Microsoft.Office.Interop

Partial Public Class gstr1gov
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Summary grid. The first cell of the selected row supplies the HSN code for saleinfohsn, and
    ''' orange cells in its first row mark the columns to export.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7igst As System.Windows.Forms.Label
    Friend WithEvents Label6UNREG As System.Windows.Forms.Label
    Friend WithEvents Label5REG As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Detail grid filled by saleinfohsn. Columns 0 to 8 come from the queries, and column 9
    ''' receives the state looked up for the account in column 6.
    ''' </summary>
    Friend WithEvents DataGridView1saleentry As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Busy picture, shown during the Excel export and the detail lookup and hidden in both Finally
    ''' blocks.
    ''' </summary>
    Friend WithEvents picwatch1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        picwatch1.Show()
        ' Each click starts its own Excel instance, and the Finally block quits it.
        Dim xlApp As New Excel.ApplicationClass
        Dim workbook As Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)
        Dim worksheet As Excel._Worksheet = Nothing
        Try

            worksheet = workbook.ActiveSheet

            'Changing worksheet name to 'ExportedFromDatGrid'

            worksheet.Name = "ExportedFromDatGrid"

            Dim cellRowIndex As Integer = 1

            Dim cellColumnIndex As Integer = 1

            ' gsa becomes 1 if any cell in the first grid row is orange. In that case only the
            ' orange columns are exported; otherwise every column is. The two branches below never
            ' both fire for one column, because gsa = 0 means no cell is orange.
            Dim gsa As Integer = 0

            For i As Integer = 0 To DataGridView1.Columns.Count - 1

                If DataGridView1.Rows.Item(0).Cells(i).Style.BackColor = Color.Orange Then

                    gsa = 1

                End If

            Next


            For i As Integer = 0 To DataGridView1.Columns.Count - 1

                If DataGridView1.Rows.Item(0).Cells(i).Style.BackColor = Color.Orange Then

                    ' cellRowIndex is still 1 here, so this writes the header row. For example,
                    ' with orange in grid columns 2 and 5, the headers land in sheet columns 1 and
                    ' 2.
                    If cellRowIndex = 1 Then

                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1.Columns(i).HeaderText

                    End If

                    cellColumnIndex += 1

                End If


                If gsa = 0 Then

                    If cellRowIndex = 1 Then

                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1.Columns(i).HeaderText

                    End If

                    cellColumnIndex += 1

                End If

            Next


            ' Resets to the first sheet column and moves to row 2, where the data rows begin.
            cellColumnIndex = 1

            cellRowIndex += 1


            'Here is the main part beginning the export of DataGridView

            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                For j As Integer = 0 To DataGridView1.Columns.Count - 1


                    ' Every data row tests the colour of row 0, not its own cells, so the first
                    ' row's colouring decides the layout of the whole sheet.
                    If DataGridView1.Rows.Item(0).Cells(j).Style.BackColor = Color.Orange Then

                        ' Cells that compare equal to Nothing are written as "0.00", so every
                        ' exported row fills the same sheet columns as the header.
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then

                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1.Rows(i).Cells(j).Value.ToString()

                            cellColumnIndex += 1

                        Else

                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"

                            cellColumnIndex += 1


                        End If

                    End If


                    If gsa = 0 Then

                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then

                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1.Rows(i).Cells(j).Value.ToString()

                            cellColumnIndex += 1

                        Else

                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"

                            cellColumnIndex += 1


                        End If

                    End If

                Next


                cellColumnIndex = 1

                cellRowIndex += 1

            Next


            ' Turning off Excel prompts lets SaveAs replace an existing file of the same name on
            ' the desktop without asking.
            xlApp.DisplayAlerts = False
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\GSTR-1 hsn.xlsx")

            picwatch1.Hide()
            MessageBox.Show("Export Successfull 'GSTR-1 hsn'---> ' DESKTOP '")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            picwatch1.Hide()
            ' Runs after success or failure. It closes the workbook without saving again and quits
            ' the Excel instance started at the top of this handler.
            workbook.Close(False)
            xlApp.Quit()

            workbook = Nothing

            xlApp = Nothing
        End Try

    End Sub

    Private Sub gstr1gov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label on gstr1hospital decides which export button is visible: Button4 for
        ' HOSPITALACC, Button1 otherwise.
        If gstr1hospital.lblsofwaretype.Text = "HOSPITALACC" Then
            Button4.Show()
            Button1.Hide()
        Else
            Button4.Hide()
            Button1.Show()
        End If
        picwatch1.Hide()
        Try
            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='TAX INVOICE'", cnt)
            reader = cmd.ExecuteReader
            ' If several inv_type rows match, the label keeps the name from the last row read. If
            ' none match, the label text is left unchanged.
            Do While reader.Read
                Label5REG.Text = reader.Item(0)
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='TAX INVOICE IGST'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label7igst.Text = reader.Item(0)
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='RETAIL INVOICE'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label6UNREG.Text = reader.Item(0)
            Loop
            reader.Close()

            ComboBox2.Text = gstr1hospital.cmbmonthname2.Text
            datefromsale.Text = gstr1hospital.DateTimePicker1from.Text
            datetosale.Text = gstr1hospital.DateTimePicker1to.Text

        Catch ex As Exception
            ' Closes a reader left open by a failed query, so the shared connection can run the
            ' next command.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Month presets apply only while RadioButton1 is checked, in the current year. Any text other
        ' than the twelve abbreviations leaves the dates unchanged.
        If RadioButton1.Checked = True Then
            If ComboBox2.Text = "JAN" Then

                ' Dates are written as dd/MM/yyyy text with the current year. For example, APR
                ' gives 01/04/yyyy to 30/04/yyyy.
                datefromsale.Text = "01/01/" & Now.ToString("yyyy")
                datetosale.Text = "31/01/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "FEB" Then

                datefromsale.Text = "01/02/" & Now.ToString("yyyy")
                ' February's last day comes from DaysInMonth, so a leap year gives 29.
                datetosale.Text = Date.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "MAR" Then

                datefromsale.Text = "01/03/" & Now.ToString("yyyy")
                datetosale.Text = "31/03/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "APR" Then

                datefromsale.Text = "01/04/" & Now.ToString("yyyy")
                datetosale.Text = "30/04/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "MAY" Then

                datefromsale.Text = "01/05/" & Now.ToString("yyyy")
                datetosale.Text = "31/05/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "JUN" Then

                datefromsale.Text = "01/06/" & Now.ToString("yyyy")
                datetosale.Text = "30/06/" & Now.ToString("yyyy")


            ElseIf ComboBox2.Text = "JUL" Then

                datefromsale.Text = "01/07/" & Now.ToString("yyyy")
                datetosale.Text = "31/07/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "AUG" Then

                datefromsale.Text = "01/08/" & Now.ToString("yyyy")
                datetosale.Text = "31/08/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "SEP" Then

                datefromsale.Text = "01/09/" & Now.ToString("yyyy")
                datetosale.Text = "30/09/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "OCT" Then

                datefromsale.Text = "01/10/" & Now.ToString("yyyy")
                datetosale.Text = "31/10/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "NOV" Then

                datefromsale.Text = "01/11/" & Now.ToString("yyyy")
                datetosale.Text = "30/11/" & Now.ToString("yyyy")

            ElseIf ComboBox2.Text = "DEC" Then

                datefromsale.Text = "01/12/" & Now.ToString("yyyy")
                datetosale.Text = "31/12/" & Now.ToString("yyyy")

            End If


        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


    End Sub

    ''' <summary>
    ''' Fills the detail grid with the sale lines and then the return lines for the HSN code of the
    ''' selected summary row, within the two date pickers. It then adds each line's registration
    ''' state in column 9.
    ''' </summary>
    Sub saleinfohsn()
        DataGridView1saleentry.Rows.Clear()
        picwatch1.Show()
        Try
        ' A "SALE" label row heads the sale lines and a "RETURN" label row heads the return lines,
        ' splitting the grid into two sections.
        DataGridView1saleentry.Rows.Add("SALE")
        Dim sql As Object
        ' The date range is embedded as #MM-dd-yyyy# literals, month first whatever format the
        ' pickers display. The HSN code is passed as the single ? parameter.
        sql = "select se.productname,se.batchno,se.entryno,se.gstper,onamt,se.totalloose,accountname,invdate,entryno,gstamt from saleentrydetail se,productname p where se.productname=p.productname and se.seriesname<>'RETURN' and p.hsncode=? and se.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#"
        cmd = New OleDb.OleDbCommand(sql, cnt)
        ' Appending "" turns a Nothing cell into an empty string, so the parameter always gets a
        ' string value.
        cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
        reader = cmd.ExecuteReader()
        While reader.Read
            ' Column 3 joins the GST rate and the GST amount. For example, 12 and 54.00 become "12
            ' ( 54.00 )". reader(8) repeats entryno into column 8.
            DataGridView1saleentry.Rows.Add(reader(0), reader(1), reader(2), reader(3) & " ( " & reader(9) & " )", reader(4), reader(5), reader(6), reader(7), reader(8))
        End While

        reader.Close()

        DataGridView1saleentry.Rows.Add("RETURN")
        ' Same query as above, except seriesname must equal RETURN.
        sql = "select se.productname,se.batchno,se.entryno,se.gstper,onamt,se.totalloose,accountname,invdate,entryno,gstamt from saleentrydetail se,productname p where se.productname=p.productname and se.seriesname='RETURN' and p.hsncode=? and se.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#"
        cmd = New OleDb.OleDbCommand(sql, cnt)
        cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1saleentry.Rows.Add(reader(0), reader(1), reader(2), reader(3) & " ( " & reader(9) & " )", reader(4), reader(5), reader(6), reader(7), reader(8))
        End While

        reader.Close()
        Dim a As Integer

        ' Covers every row, including the two label rows, whose column 6 is empty. Each row's
        ' account name is matched against namepatient in registration. With several matches the
        ' last state wins; with none, column 9 is left as it was.
        For a = 0 To DataGridView1saleentry.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select state from registration where namepatient=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(a).Cells(6).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1saleentry.Rows(a).Cells(9).Value = reader(0)
            End While
            reader.Close()
        Next
        Finally
            ' Closes any reader left open by an exception and always hides the busy picture.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            picwatch1.Hide()
        End Try

    End Sub


    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub



    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Shift with a selected row loads the detail grid. The CurrentRow check matters because
        ' saleinfohsn reads its HSN code from that row.
        If e.KeyCode = Keys.ShiftKey AndAlso DataGridView1.CurrentRow IsNot Nothing Then
            saleinfohsn()
        End If

    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp

    End Sub

    Private Sub DataGridView1saleentry_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellContentClick

    End Sub

    ''' <summary>
    ''' Keys pressed in the detail grid trigger nothing. Only DataGridView1 starts the lookup.
    ''' </summary>
    Private Sub DataGridView1saleentry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1saleentry.KeyDown

    End Sub
End Class
