' Lists credit note entries from the creditnoteentry table in DataGridView1registrationrpt and
' opens a chosen entry in the creditnoteentrywho form for update or deletion. On load the grid
' shows entries dated on homepage.DATETIMEPIKER1today. Button2 reloads it for a start/end date
' range and Button1 for one invoice number, and each load totals the netamt column into txtnetamt.
' Enter or Delete on the grid, or Button6, copies the current entry's header row and detail rows
' into creditnoteentrywho and puts that form in update mode. Button4 writes the grid to an Excel
' workbook on the desktop, and every handler shares the cmd and reader variables, closing the
' reader before the next query.
Imports Microsoft.Office.Interop

Public Class creditnotewhosaleupdate

    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button1 stays hidden until Enter is pressed in TextBox1 with some text, so the
        ' invoice-number search cannot run on an empty box.
        Button1.Hide()
        TextBox1.Select()

        Try
            ' The total is reset before loading so that it holds only the rows about to be added.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            ' Both ends of the range are the same day, so only entries dated today are listed.
            ' Dates go in as hash-delimited MM-dd-yyyy literals, and rows are ordered by entryno
            ' so the grid follows entry order.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)

            reader = cmd.ExecuteReader

            While reader.Read
                With DataGridView1registrationrpt.Rows
                    ' The five values fill the grid columns in this order, so column 4 holds
                    ' entryno, which the open handlers below read back.
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' The running total is read back from the text box with Val and the row's
                    ' netamt is added. Unlike the Button1 and Button2 loads, this sum is not
                    ' rounded.
                    txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
                End With

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The Finally also closes the reader when the query fails partway, so later handlers
            ' can run their own queries through the shared reader.
            If reader IsNot Nothing Then reader.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter moves focus to the next control, or reveals Button1 so that a
    ''' second Enter clicks it.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then

            ' With no invoice number, Enter skips the invoice search and moves on to the
            ' date-range fields instead.
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
                Exit Sub
            End If

            Button1.Show()
            Button1.Select()

        Else
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid with every entry whose invdate falls between the two pickers, then repaints
    ''' rows and focuses the grid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' BETWEEN includes both ends, so a start and end on the same day list that day. A
            ' start later than the end returns no rows.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' The running total is rounded to two places at each row. For example, rows of
                    ' 100.5 and 20.25 give "100.5", then Round(100.5 + 20.25, 2) = 120.75.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' A row is painted gray with white text if any of its first five cells is selected, and
        ' white with black text otherwise. This also gives freshly added rows a white background.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next
        ' Focus goes to the grid so that Enter, Delete and Escape reach its KeyDown handler.
        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown


    End Sub

    ''' <summary>
    ''' Reloads the grid with the entries whose invno equals TextBox1's text, then repaints rows and
    ''' focuses the grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' OleDb binds ? placeholders by position, so the name "@invno" given below is not used
            ' for matching. Only the order of the added parameters counts.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", TextBox1.Text)

            reader = cmd.ExecuteReader

            While reader.Read
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' The total is summed and rounded as in the date-range load. If no entry has
                    ' this invoice number, the grid stays empty and the total stays 0.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End With

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' The selected-row highlighting is the same as after the date-range load.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next
        DataGridView1registrationrpt.Select()


    End Sub

    ''' <summary>
    ''' Repaints after a mouse click so that the clicked row's selection shows as gray.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick

        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape clears the highlight and returns to the start date. Enter and Delete both open the
    ''' current row's entry in creditnoteentrywho, and Delete also shows that form's delete button.
    ''' This handler itself removes nothing.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Selected rows go back to white on black. Other rows only have their text color
            ' reset, which keeps their white background.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                Else

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If

            Next

            ' Focus returns to the start of the date-range fields.
            DateTimePicker1start.Select()

        End If


        If e.KeyCode = Keys.Enter Then
            Try

                Dim ds As New DataSet
                Dim sql As String
                ' The entryno comes from grid column 4. Val turns it into a number, so the SQL
                ' gets a numeric literal, and an empty cell gives 0.
                sql = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "creditnoteentry")

                ' Rows(0) is the entry's single header row. If no row matches, the index throws
                ' and the catch shows the message. Item numbers are column positions in select *,
                ' so they depend on the table's column order; positions 1 and 22 to 30 are not
                ' copied.
                creditnoteentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                ' This is overwritten below with the grid's entryno.
                creditnoteentrywho.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                creditnoteentrywho.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0).Item(2)
                creditnoteentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                creditnoteentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                creditnoteentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                creditnoteentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                creditnoteentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                creditnoteentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                creditnoteentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                creditnoteentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                creditnoteentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                creditnoteentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                creditnoteentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                creditnoteentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                creditnoteentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                creditnoteentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                creditnoteentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                creditnoteentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                creditnoteentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                creditnoteentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                creditnoteentrywho.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                creditnoteentrywho.txtregbillno.Text = ds.Tables(0).Rows(0).Item(31)
                ' The target grid is cleared first, so reopening an entry does not append its
                ' lines twice.
                creditnoteentrywho.DataGridView1.Rows.Clear()

                cmd = New OleDb.OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    With creditnoteentrywho.DataGridView1.Rows
                        ' The detail columns are placed in this non-sequential order to match
                        ' creditnoteentrywho.DataGridView1's column layout, so the list has 29
                        ' values. For example, reader(12) lands in grid column 8, reader(0) in
                        ' column 23, and the constant 0 fills column 27.
                        .Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), 0, reader(31))

                    End With
                End While
                ' The shared reader is closed before the form is shown and before any other
                ' handler reuses cmd and reader.
                reader.Close()

                ' Making creditnoteentrywho an owned form keeps it in front of this form and
                ' minimizes and closes it along with this form.
                AddOwnedForm(creditnoteentrywho)
                creditnoteentrywho.Show()
                ' These three lines switch the form from new-entry mode to update mode: save is
                ' hidden, update is shown and the label reads "Update".
                creditnoteentrywho.Button1save.Hide()
                creditnoteentrywho.Button2update.Show()
                creditnoteentrywho.Label17.Text = "Update"
                ' The entryno from the grid row replaces the value copied from item 0 above.
                creditnoteentrywho.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                creditnoteentrywho.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Loads the entry exactly as Enter does. The only difference is that btndel is shown at
        ' the end.
        If e.KeyCode = Keys.Delete Then
            Try

                Dim ds As New DataSet
                Dim sql As String
                sql = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "creditnoteentry")

                creditnoteentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                creditnoteentrywho.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                creditnoteentrywho.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0).Item(2)
                creditnoteentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                creditnoteentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                creditnoteentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                creditnoteentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                creditnoteentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                creditnoteentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                creditnoteentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                creditnoteentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                creditnoteentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                creditnoteentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                creditnoteentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                creditnoteentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                creditnoteentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                creditnoteentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                creditnoteentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                creditnoteentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                creditnoteentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                creditnoteentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                creditnoteentrywho.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                creditnoteentrywho.txtregbillno.Text = ds.Tables(0).Rows(0).Item(31)
                creditnoteentrywho.DataGridView1.Rows.Clear()

                cmd = New OleDb.OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    With creditnoteentrywho.DataGridView1.Rows
                        .Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), 0, reader(31))

                    End With
                End While
                reader.Close()

                AddOwnedForm(creditnoteentrywho)
                creditnoteentrywho.Show()
                creditnoteentrywho.Button1save.Hide()
                creditnoteentrywho.Button2update.Show()
                creditnoteentrywho.Label17.Text = "Update"
                creditnoteentrywho.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                creditnoteentrywho.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                ' Only the Delete and Button6 paths expose the delete button; Enter leaves it as
                ' it was.
                creditnoteentrywho.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter advances to the end date, and Escape goes back to the invoice-number box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        ' Enter focuses Button2, so a second Enter runs the date-range search. Escape jumps to the
        ' grid.
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Copies the grid into a new Excel workbook, one sheet row per grid row under a header row,
    ''' and saves it to the desktop.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' operating excel sheet
        Dim excel As New Excel.Application
        Dim workbook As Excel.Workbook = excel.Workbooks.Add

        Dim worksheet As Excel.Worksheet

        Try
            worksheet = workbook.ActiveSheet

            worksheet.Name = "ExportedFromDatGrid"
            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            ' firstcol becomes 1 if any cell in the first grid row has an orange Style background;
            ' only those columns are then exported, otherwise every column is. Row highlighting in
            ' this class sets each row's DefaultCellStyle, not a cell's Style, so it does not
            ' affect this test. If the grid has no row at all, Rows(0) throws and the catch shows
            ' the message.
            Dim firstcol As Integer = 0
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    firstcol = 1
                End If
            Next

            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then

                    ' The header row is always row 1 in this loop, and Excel cell indexes start at
                    ' 1.
                    If cellRowIndex = 1 Then
                        worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    cellColumnIndex += 1


                End If
                ' When no column is marked orange, each column's header is written in turn. For
                ' example, five grid columns fill A1 through E1.
                If firstcol = 0 Then


                    If cellRowIndex = 1 Then
                        worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    cellColumnIndex += 1

                End If


            Next

            ' Data starts on sheet row 2, back at the first column.
            cellColumnIndex = 1
            cellRowIndex += 1

            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1


                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then

                        ' A cell with no value is written as "0.00", so every exported row keeps
                        ' the same width. Values that are present are written as their ToString
                        ' text.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then


                            worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            cellColumnIndex += 1


                        Else
                            worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If


                    End If


                    If firstcol = 0 Then


                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then


                            worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            cellColumnIndex += 1


                        Else
                            worksheet.Cells.Item(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If


                    End If


                Next
                ' After each grid row, the next one starts at column 1 of the following sheet row.
                cellColumnIndex = 1
                cellRowIndex += 1
            Next

            ' The workbook is saved as CN_REPORT.xlsx in the current user's desktop folder. A
            ' failure here skips the success message and shows the error instead.
            workbook.SaveAs(Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\CN_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> CN REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The Finally quits Excel whether the export succeeded or not, so no Excel instance is
            ' left running for each click.
            excel.Quit()
            workbook = Nothing
            excel = Nothing
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()


    End Sub

    ''' <summary>
    ''' Repaints the highlight after a key is released, so moving with the arrow keys shows the
    ''' newly current row in gray.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Opens the current grid row's entry for update with the delete button shown, the same as
    ''' pressing Delete in the grid. With no current row, CurrentRow is Nothing and the catch shows
    ''' the resulting error.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try

            Dim ds As New DataSet
            Dim sql As String
            sql = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "creditnoteentry")

            creditnoteentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            creditnoteentrywho.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
            creditnoteentrywho.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0).Item(2)
            creditnoteentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            creditnoteentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            creditnoteentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            creditnoteentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            creditnoteentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            creditnoteentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            creditnoteentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            creditnoteentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
            creditnoteentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            creditnoteentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            creditnoteentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)
            creditnoteentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            creditnoteentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
            creditnoteentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            creditnoteentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            creditnoteentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            creditnoteentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            creditnoteentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
            creditnoteentrywho.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
            creditnoteentrywho.txtregbillno.Text = ds.Tables(0).Rows(0).Item(31)
            creditnoteentrywho.DataGridView1.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                With creditnoteentrywho.DataGridView1.Rows
                    .Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), 0, reader(31))

                End With
            End While
            reader.Close()

            AddOwnedForm(creditnoteentrywho)
            creditnoteentrywho.Show()
            creditnoteentrywho.Button1save.Hide()
            creditnoteentrywho.Button2update.Show()
            creditnoteentrywho.Label17.Text = "Update"
            creditnoteentrywho.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            creditnoteentrywho.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            creditnoteentrywho.btndel.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
