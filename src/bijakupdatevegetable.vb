' Lists bijak entries from the bijakentryshort table by date or by entry number, totals their net
' sale, and shows the chosen entry's lines from salegreenvegdetails in a second grid. It also
' hands a chosen entry to the bijakentry form for editing or deletion. Every query runs on cnt
' through the shared cmd and reader fields, so each handler closes its reader before another
' handler reuses them. The report grid DataGridView1registrationrpt carries entryno twice, and its
' fifth column (Cells(4)) is the key that every detail and edit lookup reads. Focus moves by
' keyboard from TextBox1 through the two date pickers to Button2 and into the grid, and the grid
' can be exported to an Excel workbook on the desktop.
Imports System.Runtime.InteropServices.Marshal

Public Class bijakupdatevegetable
    ''' <summary>
    ''' Runs when the form opens and lists only one day's entries. It uses homepage's
    ''' DATETIMEPIKER1today as both ends of the range, so the list follows the main screen's working
    ''' day rather than the clock.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Button1 stays hidden until TextBox1_KeyDown sees Enter with text typed, so the
        ' entry-number search is reached only through the text box.
        Button1.Hide()

        TextBox1.Select()

        Try
            ' The total restarts at zero because the loop below adds each row's nettsale onto
            ' whatever the text box already holds.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            Dim str As String
            ' The # delimiters mark date literals in the provider's SQL, which read month first,
            ' hence the MM-dd-yyyy format. BETWEEN includes both ends, so equal bounds select that
            ' single day.
            str = "select entrydate,entryno,nettsale,accountname,entryno from bijakentryshort where entrydate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno asc"

            cmd = New OleDb.OleDbCommand(str, cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Field 4 repeats entryno so that the grid's fifth column carries the key read
                ' later through Cells(4).
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))

                ' Val turns the running text back into a number before adding. With nettsale
                ' values 150.5 and 200, the box goes 0, then 150.5, then 350.5.
                txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)

            End While
            ' Closed here so the shared reader is not left open when another handler reuses cmd
            ' and reader on cnt.
            reader.Close()
        Catch ex As Exception
            ' When a query fails, only the message is shown, and any rows and total added before
            ' the failure stay on screen.
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter on an empty box moves on to the date-range search; otherwise
    ''' Button1 is revealed and focused, so the next Enter or click runs the entry-number search.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.Enter Then

            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()
            End If

        ElseIf e.KeyCode = Keys.Down Then

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Date-range search: the same query and running total as form load, but between
    ''' DateTimePicker1start and DateTimePicker1end, both inclusive.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            Dim str As String
            str = "select entrydate,entryno,nettsale,accountname,entryno from bijakentryshort where entrydate between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno asc"

            cmd = New OleDb.OleDbCommand(str, cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))

                txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' A row is painted gray with white text if any of its five cells is selected; all other
        ' rows reset to white and black. The same loop runs after each search, cell click and key
        ' release, so the highlight follows the selection.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next i

        ' Focus goes to the grid so the Enter, Delete, Escape and arrow-key handling below acts on
        ' the results at once.
        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub


    ''' <summary>
    ''' Entry-number search, reached only through the hidden Button1 after Enter in TextBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select entrydate,entryno,nettsale,accountname,entryno from bijakentryshort where entryno=?", cnt)
            ' OleDb matches ? placeholders by position, not by name. Val keeps only the leading
            ' number of the text, so 12abc searches entry 12, and text with no leading number
            ' searches 0.
            cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))

                ' Unlike the date searches, this total is rounded to two places after each
                ' addition. For example, 0.1 plus 0.2 shows 0.3 rather than a long binary
                ' remainder.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next i

        DataGridView1registrationrpt.Select()


    End Sub

    ''' <summary>
    ''' Clicking any cell repaints the row highlight, then fills DataGridView1 with the lines of the
    ''' current entry.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next i

        ' The detail grid is cleared before the Nothing check, so with no current row it is simply
        ' left empty.
        DataGridView1.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        ' The key is the second entryno copy in Cells(4), and Val makes it a number before it is
        ' joined into the SQL. The 16 fields are copied by position, so salegreenvegdetails must
        ' return at least 16 columns in the order of DataGridView1's columns.
        cmd = New OleDb.OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15))
        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Reloads the same details on content clicks without repainting the rows. A content click also
    ''' raises CellClick, so one click can load the details twice.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick


        DataGridView1.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        cmd = New OleDb.OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15))
        End While
        reader.Close()


    End Sub
    ''' <summary>
    ''' Keyboard actions on the report grid. Escape drops the highlight and returns to the start
    ''' date; Enter opens the current entry in bijakentry with Button5 shown; Delete opens it with
    ''' Button5 hidden.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected) Then
                    ' Selected rows go back to white and black, and every other row only gets
                    ' black text, since the last highlight pass already left those rows white.
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next i

            ' Focus returns to the start date so a new range search can begin.
            DateTimePicker1start.Select()

        ElseIf e.KeyCode = Keys.Enter Then

            ' AddOwnedForm keeps bijakentry above this form and minimizes and closes it along with
            ' this form. It is shown before the Try, so it opens even when the load below fails.
            Me.AddOwnedForm(bijakentry)
            bijakentry.Show()
            Try

                Dim ds As DataSet = New DataSet
                Dim str As String
                ' Looks up the full entry by the key in Cells(4). If CurrentRow is Nothing or no
                ' row matches, the error lands in the Catch, and bijakentry stays open with
                ' whatever fields were already set.
                str = "select * from bijakentryshort where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

                Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(str, cnt)
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

                da.Fill(ds, "bijakentryshort")

                ' Fields are copied by position from select *, so bijakentryshort's column order
                ' must match these indexes. Index 14 is read here, but 13 is read only after the
                ' detail rows load.
                bijakentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                bijakentry.datetimepickerentrydate.Text = ds.Tables(0).Rows(0)(1)
                bijakentry.txtname.Text = ds.Tables(0).Rows(0)(2)
                bijakentry.cmbvanno.Text = ds.Tables(0).Rows(0)(3)
                bijakentry.txtsulationamt.Text = ds.Tables(0).Rows(0)(4)
                bijakentry.txtlabouramt.Text = ds.Tables(0).Rows(0)(5)
                bijakentry.txtarhatamt.Text = ds.Tables(0).Rows(0)(6)
                bijakentry.txttruckbusamt.Text = ds.Tables(0).Rows(0)(7)
                bijakentry.txtfairamt.Text = ds.Tables(0).Rows(0)(8)
                bijakentry.txtmiscellaneousamt.Text = ds.Tables(0).Rows(0)(9)
                bijakentry.txtkachibikri.Text = ds.Tables(0).Rows(0)(10)
                bijakentry.txtnettexp.Text = ds.Tables(0).Rows(0)(11)
                bijakentry.txtnetsale.Text = ds.Tables(0).Rows(0)(12)
                bijakentry.txtbankpwawana.Text = ds.Tables(0).Rows(0)(14)

                bijakentry.DataGridView1.Rows.Clear()
                ' Detail lines come from bijakentrydetail and fill bijakentry's own grid, which
                ' needs 11 columns in the order of the first 11 fields.
                cmd = New OleDb.OleDbCommand("select * from bijakentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    bijakentry.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10))
                End While
                reader.Close()
                bijakentry.txtadvance.Text = ds.Tables(0).Rows(0)(13)

                ' These switches put bijakentry into its existing-entry state: account list and
                ' Button7 hidden, Button5 shown, CheckBox1 checked and btndel shown.
                bijakentry.DataGridView2accountname.Hide()
                bijakentry.Button7.Hide()
                bijakentry.Button5.Show()

                bijakentry.CheckBox1.Checked = True
                bijakentry.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        ElseIf e.KeyCode = Keys.Delete Then

            ' Delete loads the entry exactly as Enter does; only Button5 ends up hidden instead of
            ' shown.
            Me.AddOwnedForm(bijakentry)
            bijakentry.Show()
            Try

                Dim ds As DataSet = New DataSet
                Dim str As String
                str = "select * from bijakentryshort where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

                Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(str, cnt)
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

                da.Fill(ds, "bijakentryshort")

                bijakentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                bijakentry.datetimepickerentrydate.Text = ds.Tables(0).Rows(0)(1)
                bijakentry.txtname.Text = ds.Tables(0).Rows(0)(2)
                bijakentry.cmbvanno.Text = ds.Tables(0).Rows(0)(3)
                bijakentry.txtsulationamt.Text = ds.Tables(0).Rows(0)(4)
                bijakentry.txtlabouramt.Text = ds.Tables(0).Rows(0)(5)
                bijakentry.txtarhatamt.Text = ds.Tables(0).Rows(0)(6)
                bijakentry.txttruckbusamt.Text = ds.Tables(0).Rows(0)(7)
                bijakentry.txtfairamt.Text = ds.Tables(0).Rows(0)(8)
                bijakentry.txtmiscellaneousamt.Text = ds.Tables(0).Rows(0)(9)
                bijakentry.txtkachibikri.Text = ds.Tables(0).Rows(0)(10)

                bijakentry.txtnettexp.Text = ds.Tables(0).Rows(0)(11)
                bijakentry.txtnetsale.Text = ds.Tables(0).Rows(0)(12)
                bijakentry.txtbankpwawana.Text = ds.Tables(0).Rows(0)(14)

                bijakentry.DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select * from bijakentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    bijakentry.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10))
                End While
                reader.Close()
                bijakentry.txtadvance.Text = ds.Tables(0).Rows(0)(13)

                bijakentry.DataGridView2accountname.Hide()
                bijakentry.Button7.Hide()
                bijakentry.Button5.Hide()

                bijakentry.CheckBox1.Checked = True
                bijakentry.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter steps forward to the end date, and Escape goes back to the entry-number box.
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

    ''' <summary>
    ''' Enter moves to Button2 so the next Enter runs the range search, and Escape jumps straight to
    ''' the report grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()

        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Copies the report grid into a new Excel workbook through interop and saves it as
    ''' PUR_REPORT.xlsx on the desktop.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim book As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            sheet = book.ActiveSheet
            sheet.Name = "ExportedFromDatGrid"

            ' r and c are 1-based Excel row and column numbers. ch becomes 1 when at least one
            ' first-row cell has an orange cell style, and that limits the export to those
            ' columns.
            Dim r As Integer = 1
            Dim c As Integer = 1
            Dim ch As Integer = 0
            Dim h As Integer
            Dim j As Integer
            Dim k As Integer
            Dim l As Integer
            For h = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' Only each cell's own Style is tested, so the row-level gray and white from the
                ' highlight loops never marks a column. With no rows there is no Rows(0), and the
                ' error goes to the Catch before anything is saved.
                If DataGridView1registrationrpt.Rows(0).Cells(h).Style.BackColor = Color.Orange Then
                    ch = 1
                End If
            Next
            ' Exactly one branch fires per exported column. With ch 0 no cell is orange and every
            ' header is written; with ch 1 only the orange ones are. For example, five columns
            ' with columns 1 and 3 orange put those two headers in Excel columns 1 and 2.
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If (r = 1) Then
                        sheet.Cells(r, c) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    c = c + 1
                End If
                If ch = 0 Then
                    If (r = 1) Then
                        sheet.Cells(r, c) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    c = c + 1
                End If
            Next

            c = 1
            r = r + 1
            For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For l = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    ' The orange test always reads row 0, so the column choice made from the first
                    ' row applies to every exported row.
                    If DataGridView1registrationrpt.Rows(0).Cells(l).Style.BackColor = Color.Orange Then
                        ' Cells whose Value is Nothing are written as the text 0.00. Writing
                        ' something for every exported cell keeps each sheet column under its
                        ' header.
                        If (DataGridView1registrationrpt.Rows(k).Cells(l).Value <> Nothing) Then
                            sheet.Cells(r, c) = DataGridView1registrationrpt.Rows(k).Cells(l).Value.ToString()
                            c = c + 1
                        Else
                            sheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If

                    End If
                    If ch = 0 Then
                        If (DataGridView1registrationrpt.Rows(k).Cells(l).Value <> Nothing) Then
                            sheet.Cells(r, c) = DataGridView1registrationrpt.Rows(k).Cells(l).Value.ToString()
                            c = c + 1
                        Else
                            sheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If


                Next
                ' c resets and r advances so each grid row lands on its own sheet row, starting at
                ' row 2 under the headers.
                c = 1
                r = r + 1
            Next
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\PUR_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PUR REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs in Finally, so Excel is shut down whether the save succeeded or failed.
            app.Quit()
            sheet = Nothing
            book = Nothing
            app = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs when a key is released, so after the arrow keys move CurrentRow, the highlight and the
    ''' detail grid follow it just as with CellClick.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next i

        DataGridView1.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        cmd = New OleDb.OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15))
        End While
        reader.Close()


    End Sub

    ''' <summary>
    ''' Opens the current entry in bijakentry in the same state as the Delete key: fields and detail
    ''' lines loaded, Button5 hidden and btndel shown.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        Me.AddOwnedForm(bijakentry)
        bijakentry.Show()
        Try

            Dim ds As DataSet = New DataSet
            Dim str As String
            ' Needs a current row. Without one, the lookup fails inside the Try, and only the
            ' message appears over the already-shown form.
            str = "select * from bijakentryshort where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(str, cnt)
            Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

            da.Fill(ds, "bijakentryshort")

            bijakentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
            bijakentry.datetimepickerentrydate.Text = ds.Tables(0).Rows(0)(1)
            bijakentry.txtname.Text = ds.Tables(0).Rows(0)(2)
            bijakentry.cmbvanno.Text = ds.Tables(0).Rows(0)(3)
            bijakentry.txtsulationamt.Text = ds.Tables(0).Rows(0)(4)
            bijakentry.txtlabouramt.Text = ds.Tables(0).Rows(0)(5)
            bijakentry.txtarhatamt.Text = ds.Tables(0).Rows(0)(6)
            bijakentry.txttruckbusamt.Text = ds.Tables(0).Rows(0)(7)
            bijakentry.txtfairamt.Text = ds.Tables(0).Rows(0)(8)
            bijakentry.txtmiscellaneousamt.Text = ds.Tables(0).Rows(0)(9)
            bijakentry.txtkachibikri.Text = ds.Tables(0).Rows(0)(10)
            bijakentry.txtnettexp.Text = ds.Tables(0).Rows(0)(11)
            bijakentry.txtnetsale.Text = ds.Tables(0).Rows(0)(12)
            bijakentry.txtbankpwawana.Text = ds.Tables(0).Rows(0)(14)

            bijakentry.DataGridView1.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select * from bijakentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                bijakentry.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10))
            End While
            reader.Close()
            bijakentry.txtadvance.Text = ds.Tables(0).Rows(0)(13)

            bijakentry.DataGridView2accountname.Hide()
            bijakentry.Button7.Hide()
            bijakentry.Button5.Hide()

            bijakentry.CheckBox1.Checked = True
            bijakentry.btndel.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
