' Lists stock per product and batch in DataGridView1itemsale, values each row at a chosen rate,
' and can export the grid to Excel or stage it in the reporta table for printing. Typing in
' lblsearch drives everything: it reloads the grid through a search routine picked by ComboBox2,
' can refresh stock from stockentry, computes the value column and the totals labels, and colors
' rows. Button2 later reads those same grid cells and totals labels, so it reflects whatever the
' last search and calculation left behind. The connection module's shared command, reader and
' connection are reused by every query here, so each reader is closed before the next command
' runs. The KeyDown handlers chain focus through the filter combos with Enter going forward and
' Escape going back.
Imports System.Reflection
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class stockvaluebatchwise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the grid to a new workbook's active sheet, headers on row 1 and data from row 2, then
    ''' saves it on the desktop.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try

            xlWorkSheet = wb.ActiveSheet

            'Sheet Name
            xlWorkSheet.Name = "ExportedFromDatGrid"

            'Export Column Headers
            Dim r As Integer
            Dim c As Integer
            ' Flag set to 1 when any cell of grid row 0 is orange; it switches the export from all
            ' columns to orange columns only.
            Dim count As Integer
            r = 1
            c = 1
            count = 0

            ' Row 0 alone decides the column filter, so the grid needs at least one row or the
            ' Catch below reports the error.
            For cellcol As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                If DataGridView1itemsale.Rows(0).Cells(cellcol).Style.BackColor = Color.Orange Then
                    count = 1
                End If

            Next

            ' Example: with columns 2 and 5 orange in row 0, their headers land in A1 and B1; with
            ' no orange cell every header is written left to right.
            For cellcol As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                If DataGridView1itemsale.Rows(0).Cells(cellcol).Style.BackColor = Color.Orange Then
                    If r = 1 Then
                        xlWorkSheet.Cells(r, c) = DataGridView1itemsale.Columns(cellcol).HeaderText
                    End If
                    c += 1
                End If
                If count = 0 Then
                    If r = 1 Then
                        xlWorkSheet.Cells(r, c) = DataGridView1itemsale.Columns(cellcol).HeaderText
                    End If
                    c += 1
                End If
            Next

            ' Column counter goes back to 1 and data starts on row 2, under the headers.
            c = 1
            r += 1

            For rowcount As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                For cellcol As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                    ' Uses the same row-0 color test as the headers so data columns line up with
                    ' the header cells written above.
                    If DataGridView1itemsale.Rows(0).Cells(cellcol).Style.BackColor = Color.Orange Then
                        If DataGridView1itemsale.Rows(rowcount).Cells(cellcol).Value <> Nothing Then

                            xlWorkSheet.Cells(r, c) = DataGridView1itemsale.Rows(rowcount).Cells(cellcol).Value.ToString
                            c = c + 1
                        Else
                            ' Empty cells are written as the text 0.00 so the exported columns
                            ' keep their positions.
                            xlWorkSheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If

                    End If
                    If count = 0 Then
                        If DataGridView1itemsale.Rows(rowcount).Cells(cellcol).Value <> Nothing Then

                            xlWorkSheet.Cells(r, c) = DataGridView1itemsale.Rows(rowcount).Cells(cellcol).Value.ToString
                            c = c + 1
                        Else
                            xlWorkSheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If


                Next
                ' Each grid row becomes one sheet row, starting again from column A.
                c = 1
                r = r + 1

            Next

            'Save To Desktop
            app.DisplayAlerts = False
            ' DisplayAlerts is off, so an existing STOCK_REPORT.xlsx on the desktop is replaced
            ' without a prompt.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & _
                "\" & "STOCK_REPORT.xlsx", Missing.Value, Missing.Value, _
                Missing.Value, Missing.Value, Missing.Value, Excel.XlSaveAsAccessMode.xlNoChange, _
                Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)

            MessageBox.Show("Export Successfull-> " & "STOCK REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs on success and on error so the Excel process started for the export is told to
            ' quit.
            app.Quit()
            wb = Nothing
            app = Nothing

        End Try
    End Sub


    ''' <summary>
    ''' Escape returns focus to DateTimePicker1to and Enter moves on to ComboBox1.
    ''' </summary>
    Private Sub cmbrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrate.KeyDown
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1to.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            ComboBox1.Select()
        Else

        End If
    End Sub

    Private Sub cmbrate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrate.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Escape goes back to cmbrate, Enter moves on to cmbqtyloose.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            cmbrate.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            cmbqtyloose.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Escape goes back to ComboBox1, Enter moves on to Button4.
    ''' </summary>
    Private Sub cmbqtyloose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbqtyloose.KeyDown
        If e.KeyCode = Keys.Escape Then
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            Button4.Select()
        Else

        End If
    End Sub

    Private Sub cmbqtyloose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbqtyloose.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Rebuilds the reporta table from the grid, one inserted row per grid row, then opens
    ''' printshow to print it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            Dim ExpiryDate1 As Date
            Dim MRPPrice1 As Decimal
            ' Clearing reporta first means the report holds only the rows from this run.
            connection.cmd = New OleDb.OleDbCommand("delete from reporta", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            For i As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                MRPPrice1 = 0
                ' Looks up the expiry date for the row's product and batch; the OleDb ? markers
                ' bind by position, so parameter order matters and the names do not.
                connection.cmd = New OleDb.OleDbCommand("select expirydate from stockentry where productname=? and batchno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", DataGridView1itemsale.Rows(i).Cells(0).Value & "")
                connection.cmd.Parameters.AddWithValue("@batchno", DataGridView1itemsale.Rows(i).Cells(1).Value & "")
                connection.reader = connection.cmd.ExecuteReader()
                connection.reader.Read()
                ' A null expiry leaves the form-level expirydate unchanged, so the row reuses the
                ' previous row's date.
                If IsDBNull(connection.reader(0)) Then
                Else
                    expirydate = connection.reader(0)
                End If
                connection.reader.Close()
                ExpiryDate1 = expirydate

                ' Column r15 is not in the list, so the sixteen ? markers bind to r1 to r14, r16
                ' and r17 in that order.
                connection.cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
                ' r1 to r4 take the header text from homepage labels, repeated on every row.
                connection.cmd.Parameters.AddWithValue("@r1", homepage.Label7.Text)
                connection.cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
                connection.cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
                connection.cmd.Parameters.AddWithValue("@r4", homepage.lblmobileno1.Text)
                connection.cmd.Parameters.AddWithValue("@r5", DataGridView1itemsale.Rows(i).Cells(0).Value & "")
                connection.cmd.Parameters.AddWithValue("@r6", DataGridView1itemsale.Rows(i).Cells(1).Value & "")
                connection.cmd.Parameters.AddWithValue("@r7", DataGridView1itemsale.Rows(i).Cells(2).Value & "")
                connection.cmd.Parameters.AddWithValue("@r8", DataGridView1itemsale.Rows(i).Cells(3).Value & "")
                connection.cmd.Parameters.AddWithValue("@r9", DataGridView1itemsale.Rows(i).Cells(4).Value & "")
                connection.cmd.Parameters.AddWithValue("@r10", DataGridView1itemsale.Rows(i).Cells(5).Value & "")
                connection.cmd.Parameters.AddWithValue("@r11", DataGridView1itemsale.Rows(i).Cells(6).Value & "")
                ' Expiry is stored as a two-digit month, a slash and a four-digit year.
                connection.cmd.Parameters.AddWithValue("@r12", ExpiryDate1.ToString("MM/yyyy"))
                ' Totals labels filled by lblsearch_TextChanged, copied onto every row.
                connection.cmd.Parameters.AddWithValue("@r13", lblmrpstock.Text)
                connection.cmd.Parameters.AddWithValue("@r14", lblsalestock.Text)
                connection.cmd.Parameters.AddWithValue("@r16", lblpurstock.Text)
                ' Grid columns 7 and 8, the QTY and LOOSE columns from productsearch's query, are
                ' joined with a spaced hyphen.
                connection.cmd.Parameters.AddWithValue("@r17", DataGridView1itemsale.Rows(i).Cells(7).Value & " - " & DataGridView1itemsale.Rows(i).Cells(8).Value)
                connection.cmd.ExecuteNonQuery()
            Next

            ' Sets printshow's label text before the form is shown.
            printshow.Label1printshow.Text = "stockbatchwise"
            AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form; Enter goes to DateTimePicker1to when the combo reads Y, otherwise to
    ''' cmbrate.
    ''' </summary>
    Private Sub cmbdaterange_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbdaterange.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            If cmbdaterange.Text = "Y" Then
                cmbdaterange.Enabled = True
                DateTimePicker1to.Select()
            Else
                cmbrate.Select()
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' The end date picker can only be used when the date range combo reads Y.
    ''' </summary>
    Private Sub cmbdaterange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdaterange.SelectedIndexChanged
        If cmbdaterange.Text = "Y" Then
            DateTimePicker1to.Enabled = True
        Else
            DateTimePicker1to.Enabled = False

        End If

    End Sub

    Private Sub cmbcompanywise_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub cmbgroupwise_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Picking a search mode sends focus to lblsearch so typing can start at once.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        lblsearch.Select()

    End Sub

    ''' <summary>
    ''' Shift shows GroupBox2 and calls iteminfodetals; Escape shows GroupBox3 and focuses Button9;
    ''' F3 opens productnameentry as an owned form.
    ''' </summary>
    Private Sub lblsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lblsearch.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If

        If e.KeyCode = Keys.Escape Then
            GroupBox3.Show()
            Button9.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke reloads the grid, optionally refreshes stock, recomputes row values and
    ''' totals, and colors rows.
    ''' </summary>
    Private Sub lblsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsearch.TextChanged
        Try
            ' Setting 1 here makes productsearch match the typed text anywhere in the name, not
            ' just at the start.
            likeproduct = 1
            ' All grid work is skipped unless suggest.sign is 0; only the loose quantity step at
            ' the end still runs.
            If suggest.sign = 0 Then

                If DataGridView1itemsale.Rows.Count > 0 Then

                    ' With an empty grid, curcell keeps its previous value.
                    curcell = DataGridView1itemsale.CurrentCell.ColumnIndex

                End If

                ' Searches run only while the current cell is in column 0 or 1; the ComboBox2 text
                ' picks which routine reloads the grid.
                If curcell = 0 Or curcell = 1 Then

                    If ComboBox2.Text = "PRODUCT" Then
                        productsearch()

                    End If

                    If ComboBox2.Text = "RACK" Then
                        racksearch()

                    End If

                    If ComboBox2.Text = "COMPSITION/SALT" Then
                        saltsearch()

                    End If


                    If ComboBox2.Text = "COMPANY" Then
                        compaysearch()

                    End If

                    If ComboBox2.Text = "ENTER QTY" Then
                        stockentryqty()

                    End If

                End If


                ' When real-time stock is Y, column 5 is replaced by the summed totalstock for the
                ' row's product and batch, or 0 when the sum is null.
                If cmbrealtimestock.Text = "Y" Then
                    For purqty As Integer = 0 To DataGridView1itemsale.Rows.Count - 1

                        connection.cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname=? and batchno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@productname", DataGridView1itemsale.Rows(purqty).Cells(0).Value & "")
                        connection.cmd.Parameters.AddWithValue("@batchno", DataGridView1itemsale.Rows(purqty).Cells(1).Value & "")
                        connection.reader = connection.cmd.ExecuteReader()
                        While connection.reader.Read()

                            If IsDBNull(connection.reader(0)) Then
                                DataGridView1itemsale.Rows(purqty).Cells(5).Value = 0
                            Else
                                DataGridView1itemsale.Rows(purqty).Cells(5).Value = connection.reader(0)
                            End If

                        End While
                        connection.reader.Close()

                    Next

                End If

                Try
                    ' Totals are reset before being summed again further down.
                    lblpurstock.Text = 0
                    lblmrpstock.Text = 0
                    lblsalestock.Text = 0
                    For qty As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                        ' Closes the reader left open by the previous query, since the shared
                        ' reader must be closed before the next ExecuteReader.
                        connection.reader.Close()
                        ' pack2 for the product divides the rate so the value is per unit of
                        ' stock.
                        connection.cmd = New OleDb.OleDbCommand("select pack2 from productname where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@productname", DataGridView1itemsale.Rows(qty).Cells(0).Value & "")
                        connection.reader = connection.cmd.ExecuteReader()
                        While connection.reader.Read()

                            ' Four assignments to the same cell run in turn, so the last one,
                            ' using column 4, is the one that stays.
                            If cmbrate.Text = "ALL RATES" Then
                                'qty and pack2
                                DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(4).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                'qty pack1
                                DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(2).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                'loose pack1
                                DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(2).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                'loose pack2
                                DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(4).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)

                            Else
                                If cmbrate.Text = "PUR" Then
                                    ' Value is rate divided by pack2 times stock, rounded to 2
                                    ' places; example: rate 120, pack2 10, stock 25 gives 12 times
                                    ' 25, which is 300.
                                    DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(4).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                End If

                                If cmbrate.Text = "SALE" Then
                                    ' Column 3 holds salerate in productsearch's column order.
                                    DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(3).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                End If

                                If cmbrate.Text = "MRP" Then
                                    ' Column 2 holds mrprate.
                                    DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(2).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                End If

                                If cmbrate.Text = "N.PUR" Then
                                    ' N.PUR uses the same purrate column as PUR.
                                    DataGridView1itemsale.Rows(qty).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(qty).Cells(4).Value) / connection.reader(0)) * Val(DataGridView1itemsale.Rows(qty).Cells(5).Value), 2)
                                End If

                            End If

                        End While

                    Next
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Only the label matching cmbrate adds up column 6; the other labels are set to 0
                ' on every row, so ALL RATES and N.PUR leave all three at 0.
                For mrp1 As Integer = 0 To DataGridView1itemsale.Rows.Count - 1

                    If cmbrate.Text = "MRP" Then
                        lblmrpstock.Text = Val(lblmrpstock.Text) + Val(DataGridView1itemsale.Rows(mrp1).Cells(6).Value)
                    Else
                        lblmrpstock.Text = 0
                    End If

                    If cmbrate.Text = "SALE" Then
                        lblsalestock.Text = Val(lblsalestock.Text) + Val(DataGridView1itemsale.Rows(mrp1).Cells(6).Value)
                    Else
                        lblsalestock.Text = 0
                    End If

                    If cmbrate.Text = "PUR" Then
                        lblpurstock.Text = Val(lblpurstock.Text) + Val(DataGridView1itemsale.Rows(mrp1).Cells(6).Value)
                    Else
                        lblpurstock.Text = 0
                    End If

                    ' Rows with zero stock get red text, all others black, on a white background.
                    If Val(DataGridView1itemsale.Rows(mrp1).Cells(5).Value) = 0.0 Then
                        DataGridView1itemsale.Rows(mrp1).DefaultCellStyle.BackColor = Color.White
                        DataGridView1itemsale.Rows(mrp1).DefaultCellStyle.ForeColor = Color.Red

                    Else
                        DataGridView1itemsale.Rows(mrp1).DefaultCellStyle.BackColor = Color.White
                        DataGridView1itemsale.Rows(mrp1).DefaultCellStyle.ForeColor = Color.Black

                    End If
                Next

            End If

            ' Loose quantity calculation runs whenever cmbqtyloose reads Y, after any grid reload
            ' above.
            If cmbqtyloose.Text = "Y" Then
                qtyloosestockcal()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Loads stockentry rows whose product name matches lblsearch into the grid, selecting rate,
    ''' stock and value columns plus zero QTY and LOOSE columns.
    ''' </summary>
    Public Sub productsearch()
        ' likeproduct 0 matches names starting with the typed text; any other value matches the
        ' text anywhere in the name.
        If likeproduct = 0 Then
            Dim ds As New DataSet
            ' The select order fixes the column indexes used elsewhere: 0 name, 1 batch, 2 MRP, 3
            ' sale, 4 purchase, 5 stock, 6 value, 7 QTY, 8 LOOSE.
            Dim cmd As String = "SELECT productname,batchno,mrprate,salerate,purrate,totalstock,stockvalue,0 AS QTY,0 AS LOOSE from stockentry p where p.productname like ?"
            Dim da As New OleDb.OleDbDataAdapter(cmd, connection.cnt)
            da.SelectCommand.Parameters.AddWithValue("@search", lblsearch.Text & "%")
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")
            ' Binding the grid to the new table replaces any rows from the previous search.
            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400
            If DataGridView1itemsale.Rows.Count > 0 Then
                ' Moving the current cell to row 0, column 0 keeps curcell at 0 on the next
                ' keystroke, so searching continues.
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        Else
            Dim ds As New DataSet
            Dim cmd As String = "SELECT productname,batchno,mrprate,salerate,purrate,totalstock,stockvalue,0 AS QTY,0 AS LOOSE from stockentry p where p.productname like ?"
            Dim da As New OleDb.OleDbDataAdapter(cmd, connection.cnt)
            ' Example: typing para here gives the pattern %para%, while the branch above gives
            ' para%.
            da.SelectCommand.Parameters.AddWithValue("@search", "%" & lblsearch.Text & "%")
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")
            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400
            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        End If


    End Sub


End Class
