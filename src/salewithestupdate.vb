' Lists sale entries from the saleentry table in a grid for today, for a chosen date range, or for
' one invoice number, and keeps a running net-amount total in txtnetamt. The grid's fifth column
' holds entryno, and later actions read it through CurrentRow. Enter loads that entry's header and
' detail lines into the saleentry form in update mode. Delete or Button6 removes the entry from
' both saleentry and saleentrydetail, but only after a per-user lock check in userlock. All
' database work shares connection.cmd, connection.reader and connection.cnt, so each reader is
' closed before the next command runs, and Button4 copies the grid into an Excel workbook on the
' desktop.
Imports Excel = Microsoft.Office.Interop.Excel
''' <summary>
''' Grid cells 0 to 4 follow the select lists used to fill it: invdate, invno, netamt, accountname,
''' entryno. Every handler below indexes them by those positions, so reordering the query columns or
''' grid columns means changing all of them together.
''' </summary>
Public Class salewithestupdate
    ''' <summary>
    ''' On opening, the grid shows only the date held by homepage's picker, and Button1 stays hidden
    ''' until Enter is pressed in TextBox1 with some text.
    ''' </summary>
    Private Sub saleupdale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try
            ' The total restarts at 0 before summing, and Val reads the text back as a number on
            ' each row; rows of 120.5 and 79.5 give 0, then 120.5, then 200.
            Me.txtnetamt.Text = 0
            Me.DataGridView1registrationrpt.Rows.Clear()
            ' Dates are written as MM-dd-yyyy between # signs, the Access date literal form, and
            ' the same date is used for both ends of between, so only one day is listed.
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentry where invdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' Unlike the other fill loops, this sum is not rounded on each step.
                Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + connection.reader(2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' The shared reader is closed here too, otherwise it would stay open on connection.cnt
            ' and block the next command.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Escape closes the form. Enter with an empty box moves on to the date range, and Enter with
    ''' text reveals Button1 so an invoice search can be started from the keyboard.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If Me.TextBox1.Text = "" Then
                Me.DateTimePicker1start.Select()
            Else
                Me.Button1.Show()
                Me.Button1.Select()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    ''' <summary>
    ''' Lists entries whose invdate falls from the start picker to the end picker, both days
    ''' included by between, sorted by entryno.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Me.txtnetamt.Text = 0
            Me.DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentry where invdate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' Rounding to 2 decimals on each row keeps binary floating error out of the
                ' displayed total; adding 0.1 and 0.2 shows 0.3 rather than a long fraction.
                Me.txtnetamt.Text = Math.Round(Val(Me.txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim i As Integer
        ' A row gets gray with white text if any of its five cells is selected, and white with
        ' black text otherwise. The same loop repaints rows after a fill, a click and a key
        ' release, so the highlight follows the current selection.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Focus moves to the grid so its Enter, Delete and Escape keys act on the listed rows
        ' straight away.
        DataGridView1registrationrpt.Select()
    End Sub
    Private Sub Button2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub
    ''' <summary>
    ''' Invoice search: lists every saleentry row whose invno equals TextBox1's text.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            Me.txtnetamt.Text = 0
            Me.DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentry where invno=?", connection.cnt)
            ' OleDb binds ? placeholders by position, so the name given here is only a label and
            ' the order of added parameters is what matters.
            connection.cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                Me.txtnetamt.Text = Math.Round(Val(Me.txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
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
    ''' Repaints the highlight after a mouse click changes the selection.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape clears the highlight and returns to the date pickers. Enter opens the current entry
    ''' for editing, and Delete removes it after the lock check.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim i As Integer
            ' Rows with a selected cell go back to white and black. Other rows only get black
            ' text, and their back colour stays as it was.
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                    DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            Me.DateTimePicker1start.Select()
        End If
        ' Enter loads the entry of the current row into the saleentry form, then shows that form
        ' in update mode.
        If e.KeyCode = Keys.Enter Then
            Try
                Dim ds As DataSet
                Dim da As OleDb.OleDbDataAdapter
                Dim db As OleDb.OleDbCommandBuilder
                Dim qry As String
                '<---------------------------sale enrty---------------------------->
                ds = New DataSet
                ' The entryno comes from cell 4 through Val, so a blank or non-numeric cell
                ' becomes 0.
                qry = "select * from saleentry where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                da = New OleDb.OleDbDataAdapter(qry, connection.cnt)
                db = New OleDb.OleDbCommandBuilder(da)
                ' Rows(0) below needs at least one matching row; if none is found, the resulting
                ' exception is caught and shown as a message.
                da.Fill(ds, "saleentry")
                ' The saleentry columns are read by ordinal position (0 to 21, then 31), so the
                ' table's column order must match these indexes. txtinvno and txtentryno are set
                ' again from the grid after the form is shown.
                saleentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                saleentry.txtinvno.Text = ds.Tables(0).Rows(0).Item(0)
                saleentry.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                saleentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                saleentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                saleentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                saleentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                saleentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                saleentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                saleentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                saleentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                saleentry.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                saleentry.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                saleentry.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                saleentry.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                saleentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                saleentry.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                saleentry.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                saleentry.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                saleentry.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                saleentry.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                saleentry.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                saleentry.txtpatientregno.Text = ds.Tables(0).Rows(0).Item(31)
                ' The item grid is cleared first so this entry's lines do not add to lines from an
                ' earlier load.
                saleentry.DataGridView1itemsale.Rows.Clear()

                ' Non-return lines are read first and RETURN lines second, so returns always
                ' appear below the sale lines in the item grid.
                connection.cmd = New OleDb.OleDbCommand("select * from saleentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' The item grid's column order differs from the table's, so reader indexes are
                    ' remapped. Cells 21 and 22 get fixed zeros, reader(0) lands in cell 23, and
                    ' reader(24) lands in cell 28, the cell the colouring loop compares with
                    ' RETURN.
                    saleentry.DataGridView1itemsale.Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), 0, 0, connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(29), connection.reader(24))
                End While
                connection.reader.Close()
                connection.cmd = New OleDb.OleDbCommand("select * from saleentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    saleentry.DataGridView1itemsale.Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), 0, 0, connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(29), connection.reader(24))
                End While
                connection.reader.Close()
                ' Each detail row overwrites txtregbillno, so the value from the last row read is
                ' the one shown.
                connection.cmd = New OleDb.OleDbCommand("select regbillno from saleentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    saleentry.txtregbillno.Text = connection.reader(0)
                End While
                connection.reader.Close()
                Dim i As Integer
                ' Return lines get brown text and all other lines black, both on white, so returns
                ' stand out in the editor.
                For i = 0 To saleentry.DataGridView1itemsale.Rows.Count - 1
                    If saleentry.DataGridView1itemsale.Rows(i).Cells(28).Value = "RETURN" Then
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Brown
                    Else
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    End If
                Next
                ' Owning saleentry ties it to this form, so it is minimized and closed along with
                ' it. The settings after Show switch it to update mode: Button1 hidden, Button2
                ' shown, the label set to Update, and round-off checked.
                Me.AddOwnedForm(saleentry)
                saleentry.Show()
                saleentry.txtinvno.Text = Me.DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentry.txtentryno.Text = Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                saleentry.Button1.Hide()
                saleentry.Button2.Show()
                saleentry.chkroundoff.Checked = True
                saleentry.Label17.Text = "Update"
                saleentry.Button2.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Delete key path, identical in effect to Button6.
        If e.KeyCode = Keys.Delete Then
            Try
                ' The lock flag is read for the user named in accountwork. A value of 0 allows
                ' deletion, and any other value shows the lock message. If the user has no
                ' userlock row, the loop body never runs and nothing is deleted.
                connection.cmd = New OleDb.OleDbCommand("select saledelmed from userlock where username=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If connection.reader(0) = 0 Then
                        If MsgBox("DO YOU WANT TO BIILL DELETE : " & Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            ' The header row and its detail rows are both removed by the same
                            ' entryno, header first.
                            connection.cmd = New OleDb.OleDbCommand("delete from saleentry where entryno=?", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("@entryno", Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                            connection.cmd.ExecuteNonQuery()

                            connection.cmd = New OleDb.OleDbCommand("delete from saleentrydetail where entryno=?", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("@entryno", Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                            connection.cmd.ExecuteNonQuery()

                            ' The total drops by this row's netamt before the row is removed,
                            ' since CurrentRow points elsewhere afterwards; a total of 500 and a
                            ' row of 120.25 leave 379.75.
                            Me.txtnetamt.Text = Math.Round(Val(Me.txtnetamt.Text) - Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(2).Value), 2)
                            Me.DataGridView1registrationrpt.Rows.Remove(Me.DataGridView1registrationrpt.CurrentRow)
                        End If
                    Else
                        MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                        ' The reader is closed before Exit Sub, since no Finally block would close
                        ' it.
                        connection.reader.Close()
                        Exit Sub
                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Keyboard flow: Enter goes on to the end date, and Escape goes back to the invoice box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves to Button2 so a further Enter runs the range search, and Escape jumps to the
    ''' grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Copies the grid into a new Excel workbook through COM interop and saves it as
    ''' SALE_REPORT.xlsx on the user's desktop.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim Excelball As New Excel.Application
        Dim Excelbookobj As Excel._Workbook = Excelball.Workbooks.Add
        Dim sheetobj As Excel._Worksheet = Nothing

        Try
            sheetobj = Excelbookobj.ActiveSheet
            sheetobj.Name = "ExportedFromDatGrid"
            Dim i As Integer
            Dim j As Integer
            ' Despite the names, countCols is the Excel row and showCols the Excel column, both
            ' starting at 1 because Excel cells are 1-based.
            Dim countCols As Integer = 1
            Dim showCols As Integer = 1
            ' flagcol becomes 1 if any cell in the grid's first row has an orange back colour. In
            ' that case only orange columns are exported; otherwise every column is.
            Dim flagcol As Integer = 0
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1

                ' Only row 0's cell styles decide which columns are picked, so the choice is the
                ' same for every exported row.
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    flagcol = 1
                End If

            Next
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If countCols = 1 Then
                        ' Header text is written only while countCols is still 1, which puts the
                        ' headers in Excel row 1.
                        sheetobj.Cells(countCols, showCols) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    showCols += 1
                End If
                If flagcol = 0 Then
                    If countCols = 1 Then
                        sheetobj.Cells(countCols, showCols) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    showCols += 1
                End If
            Next
            ' After the header row, the column index resets and data starts at Excel row 2.
            showCols = 1
            countCols += 1
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

                For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Cells holding Nothing are written as the text 0.00, so the sheet has no
                        ' blank cells in exported columns.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            sheetobj.Cells(countCols, showCols) = (DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString)
                            showCols += 1
                        Else
                            sheetobj.Cells(countCols, showCols) = "0.00"
                            showCols += 1
                        End If
                    End If
                    If flagcol = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            sheetobj.Cells(countCols, showCols) = (DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString)
                            showCols += 1
                        Else
                            sheetobj.Cells(countCols, showCols) = "0.00"
                            showCols += 1
                        End If
                    End If
                Next
                ' Each grid row ends by resetting to the first Excel column and moving down one
                ' Excel row.
                showCols = 1
                countCols += 1
            Next

            Excelbookobj.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\SALE_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit and every reference dropped in Finally, whether or not the export
            ' failed. Collecting garbage and waiting for finalizers releases the COM wrappers so
            ' the Excel process can end.
            Excelball.Quit()
            sheetobj = Nothing
            Excelbookobj = Nothing
            Excelball = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()

        End Try
    End Sub
    ''' <summary>
    ''' Closes this form.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Repaints the highlight after arrow or other keys move the selection.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or _
                DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same lock check and delete as the grid's Delete key, started from a button instead.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try
            connection.cmd = New OleDb.OleDbCommand("select saledelmed from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Deletion goes ahead only on a 0 flag and only after the user answers Yes; the
                ' grid row and total change only if the delete commands succeed.
                If connection.reader(0) = 0 Then
                    If MsgBox("DO YOU WANT TO BIILL DELETE : " & Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        connection.cmd = New OleDb.OleDbCommand("delete from saleentry where entryno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@entryno", Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                        connection.cmd.ExecuteNonQuery()

                        connection.cmd = New OleDb.OleDbCommand("delete from saleentrydetail where entryno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@entryno", Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                        connection.cmd.ExecuteNonQuery()

                        ' The total is reduced before the row is removed, while CurrentRow still
                        ' refers to the deleted entry.
                        Me.txtnetamt.Text = Math.Round(Val(Me.txtnetamt.Text) - Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(2).Value), 2)
                        Me.DataGridView1registrationrpt.Rows.Remove(Me.DataGridView1registrationrpt.CurrentRow)
                    End If
                Else
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    ' The reader is closed before leaving early so the shared connection can run
                    ' later commands.
                    connection.reader.Close()
                    Exit Sub
                End If
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
