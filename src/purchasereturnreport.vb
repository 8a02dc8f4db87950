' Lists debit-note entries from the debitnoteentry table in a grid and totals their net amounts.
' It lets the user open one entry in the debitnoteentry form, export the grid to an Excel
' workbook, or close the form. Rows load on opening for the day shown by homepage's picker, for a
' date range through Button2, or for one invoice number through TextBox1 and Button1. Every query
' reuses the shared connection.cmd, connection.reader and connection.cnt, so the code closes each
' reader before another query reuses those members. Grid column 4 holds entryno, and the Enter
' key, the Delete key and Button6 read it from the current row to fetch the full entry.
Imports System.Data
Imports System.Data.OleDb
Public Class purchasereturnreport

    ''' <summary>
    ''' Button1 stays hidden until TextBox1 has an invoice number and Enter is pressed in it. Focus
    ''' starts in TextBox1 so typing can begin at once.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()


        Try

            ' Resets the total to "0" before summing, because the loop below reads this text back
            ' through Val on every row.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' Both ends of BETWEEN take the same value from homepage's picker, so the filter
            ' selects entries dated on that one day. Access date literals are wrapped in # and
            ' written here in month-day-year order.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()

            While connection.reader.Read
                With DataGridView1registrationrpt
                    ' Grid columns 0 to 4 follow the SELECT order: invdate, invno, netamt,
                    ' accountname, entryno. The other handlers depend on entryno being in cell 4.
                    .Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    ' Val turns the current text back into a number, adds netamt and stores the
                    ' sum as text. For example, "0" plus 120.5 gives "120.5", and adding 80 gives
                    ' "200.5". This running total is not rounded, unlike the ones in Button2 and
                    ' Button1.
                    txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
                End With
            End While
            ' The reader is closed because it is the shared connection.reader, which the next
            ' query reuses.
            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter with an empty box moves on to the date range. Enter with text
    ''' reveals Button1 and focuses it so the invoice search can be run.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
        If e.KeyCode = Keys.Enter Then

            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()

            End If
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


    End Sub
    ''' <summary>
    ''' Rebuilds the report for the inclusive range from DateTimePicker1start to DateTimePicker1end.
    ''' It then recolours the rows and gives focus to the grid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' The same five-column query as on load, with the two pickers' dates as the BETWEEN
            ' bounds in Access #MM-dd-yyyy# form.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()

            While connection.reader.Read
                With DataGridView1registrationrpt
                    .Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    ' The total is rounded to 2 decimals after each addition. Math.Round rounds
                    ' half to even by default, so an exact 10.125 becomes 10.12 and not 10.13.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End With
            End While
            connection.reader.Close()


        Catch ex As Exception
            ' On failure, an open shared reader is closed here so that later queries on
            ' connection.reader can run.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
        End Try

        ' A row counts as highlighted if any of its first five cells is selected. Highlighted rows
        ' get gray with white text and all other rows get white with black text. The same loop
        ' appears in Button1, CellClick and KeyUp.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True _
               Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        ' Focus goes to the grid so arrow keys, Enter and Delete act on its rows at once.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    ''' <summary>
    ''' Searches by the invoice number typed in TextBox1, replaces the grid contents and total, and
    ''' recolours the rows as Button2 does.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' OleDb placeholders are positional, so the "?" name passed to AddWithValue does not
            ' matter; only the order of added parameters does. The text is passed as a string
            ' value, so it is compared with invno without being placed in the SQL text.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader()

            While connection.reader.Read
                With DataGridView1registrationrpt
                    .Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End With
            End While
            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True _
               Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Recolours the rows after a mouse click so the highlight follows the newly selected cells.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True _
               Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Escape clears the highlight. Enter and Delete both load the current row's entry into the
    ''' debitnoteentry form; Delete also shows that form's btndel.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        Dim i As Integer

        If e.KeyCode = Keys.Escape Then
            ' Escape resets both colours of highlighted rows and the fore colour of the
            ' other rows, then moves focus to the start date.
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True _
               Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
            Next
            DateTimePicker1start.Select()
        End If

        ' Fetches the header row and its item rows by the entryno in cell 4 of the current row. It
        ' fills the debitnoteentry form, shows it and puts it in update mode.
        If e.KeyCode = Keys.Enter Then

            Try


                Dim ds As DataSet
                Dim da As OleDbDataAdapter
                Dim dbcommand As OleDbCommandBuilder
                Dim sql As String
                ds = New DataSet()
                ' Val turns the cell value into a number, so an empty cell gives entryno=0. If the
                ' grid has no current row, CurrentRow is Nothing and the exception goes to the
                ' Catch below.
                sql = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                da = New OleDbDataAdapter(sql, connection.cnt)
                dbcommand = New OleDbCommandBuilder(da)

                ' If no row matches, Rows(0) on the next line throws and the message box shows the
                ' error.
                da.Fill(ds, "debitnoteentry")
                ' Fields are read by position from SELECT *, so this mapping depends on the
                ' table's column order. Column 0 fills both entry-number boxes and column 1 is not
                ' used. A null field cannot convert to text and also ends in the Catch.
                debitnoteentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                debitnoteentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                debitnoteentry.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0)(2)
                ' The date picker is set through its Text, so the stored date must be text that
                ' the picker can parse.
                debitnoteentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(3)
                debitnoteentry.txttime.Text = ds.Tables(0).Rows(0)(4)
                debitnoteentry.txtname.Text = ds.Tables(0).Rows(0)(5)
                debitnoteentry.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
                debitnoteentry.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
                debitnoteentry.txtmobno.Text = ds.Tables(0).Rows(0)(8)
                debitnoteentry.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
                debitnoteentry.txtnotes.Text = ds.Tables(0).Rows(0)(10)
                debitnoteentry.txtamt.Text = ds.Tables(0).Rows(0)(11)
                debitnoteentry.txtdis.Text = ds.Tables(0).Rows(0)(12)
                debitnoteentry.txttax.Text = ds.Tables(0).Rows(0)(13)
                debitnoteentry.txtadj.Text = ds.Tables(0).Rows(0)(14)
                debitnoteentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0)(15)

                debitnoteentry.txtcashdisper.Text = ds.Tables(0).Rows(0)(16)
                debitnoteentry.txtcashdisamt.Text = ds.Tables(0).Rows(0)(17)
                debitnoteentry.txtrounded.Text = ds.Tables(0).Rows(0)(18)

                debitnoteentry.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
                debitnoteentry.txtreceiveamt.Text = ds.Tables(0).Rows(0)(20)
                debitnoteentry.ComboBox1.Text = ds.Tables(0).Rows(0)(21)

                ' The item grid is cleared first so that opening a second entry does not append to
                ' the first one's items.
                debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
                ' Detail rows are linked to the header by the same entryno.
                connection.cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()

                While connection.reader.Read
                    With debitnoteentry.DataGridView1debitnoteitemdetail
                        ' Reader positions are reordered to match the item grid's column order: 12
                        ' comes before 9, 26 follows 14, and 0 is near the end. This passes 28
                        ' values, so the item grid needs at least that many columns.
                        .Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31))
                    End With

                End While
                connection.reader.Close()
                ' After the form is shown, the two entry-number boxes are written again from grid
                ' cell 4. This replaces what column 0 of the fetched row put there.
                debitnoteentry.Show()

                debitnoteentry.Button1.Hide()
                debitnoteentry.Button2.Show()
                debitnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                debitnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                debitnoteentry.Label17.Text = "Update"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If



        ' Loads the entry exactly as the Enter branch does. The only difference is that btndel on
        ' the debitnoteentry form is also made visible.
        If e.KeyCode = Keys.Delete Then

            Try

                Dim ds As DataSet
                Dim da As OleDbDataAdapter
                Dim dbcommand As OleDbCommandBuilder
                Dim sql As String
                ds = New DataSet()
                sql = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                da = New OleDbDataAdapter(sql, connection.cnt)
                dbcommand = New OleDbCommandBuilder(da)

                da.Fill(ds, "debitnoteentry")
                debitnoteentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                debitnoteentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                debitnoteentry.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0)(2)
                debitnoteentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(3)
                debitnoteentry.txttime.Text = ds.Tables(0).Rows(0)(4)
                debitnoteentry.txtname.Text = ds.Tables(0).Rows(0)(5)
                debitnoteentry.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
                debitnoteentry.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
                debitnoteentry.txtmobno.Text = ds.Tables(0).Rows(0)(8)
                debitnoteentry.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
                debitnoteentry.txtnotes.Text = ds.Tables(0).Rows(0)(10)
                debitnoteentry.txtamt.Text = ds.Tables(0).Rows(0)(11)
                debitnoteentry.txtdis.Text = ds.Tables(0).Rows(0)(12)
                debitnoteentry.txttax.Text = ds.Tables(0).Rows(0)(13)
                debitnoteentry.txtadj.Text = ds.Tables(0).Rows(0)(14)
                debitnoteentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0)(15)

                debitnoteentry.txtcashdisper.Text = ds.Tables(0).Rows(0)(16)
                debitnoteentry.txtcashdisamt.Text = ds.Tables(0).Rows(0)(17)
                debitnoteentry.txtrounded.Text = ds.Tables(0).Rows(0)(18)

                debitnoteentry.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
                debitnoteentry.txtreceiveamt.Text = ds.Tables(0).Rows(0)(20)
                debitnoteentry.ComboBox1.Text = ds.Tables(0).Rows(0)(21)

                debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
                connection.cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()

                While connection.reader.Read
                    With debitnoteentry.DataGridView1debitnoteitemdetail
                        .Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31))
                    End With

                End While
                connection.reader.Close()
                debitnoteentry.Show()

                debitnoteentry.Button1.Hide()
                debitnoteentry.Button2.Show()
                debitnoteentry.btndel.Show()
                debitnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                debitnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                debitnoteentry.Label17.Text = "Update"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
    End Sub

    ''' <summary>
    ''' Enter steps forward to the end date and Escape steps back to the invoice box. Together with
    ''' the other key handlers this forms a keyboard path: invoice box, start date, end date,
    ''' Button2, then the grid.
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
    ''' Enter moves to Button2 so the range search can be run. Escape jumps to the grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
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
    ''' Copies the grid into a new Excel workbook, one header row followed by one sheet row per grid
    ''' row. It saves the workbook on the Desktop and always quits Excel in Finally.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim oXL As Microsoft.Office.Interop.Excel._Application
        Dim oWB As Microsoft.Office.Interop.Excel._Workbook
        Dim oSheet As Microsoft.Office.Interop.Excel._Worksheet

        ' Start Excel and get Application object.
        oXL = New Microsoft.Office.Interop.Excel.ApplicationClass
        ' Get a new workbook and add a worksheet.
        oWB = oXL.Workbooks.Add(Type.Missing)
        ' oSheet starts as Nothing so it has a value before the Try.
        oSheet = Nothing
        Try

            oSheet = oWB.ActiveSheet
            oSheet.Name = "ExportedFromDatGrid"

            ' Excel cells are 1-based, so writing starts at row 1, column 1.
            Dim cRowIndex, cColIndex, j, i As Integer
            cRowIndex = 1
            cColIndex = 1
            ' cptally becomes 1 if any cell in the grid's first row has an orange cell-level back
            ' colour. In that case only the orange columns are exported; otherwise every column is
            ' exported.
            Dim cptally As Integer
            cptally = 0






            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1

                ' Only cell Style is tested, not the row DefaultCellStyle that the highlight loops
                ' set. With an empty grid, Rows(0) throws and the Catch shows the error.
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    cptally = 1
                End If

            Next


            ' Add table headers going cell by cell.
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1

                ' Row 0's orange cells act as the column mask. For example, if only columns 1 and
                ' 2 are orange, their headers go to A1 and B1 and no other columns are written.
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If cRowIndex = 1 Then
                        oSheet.Cells(cRowIndex, cColIndex) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If

                    cColIndex = cColIndex + 1
                End If


                ' At most one of the two blocks runs for a given column. When cptally is 0 no
                ' column is orange, and when it is 1 this block is skipped, so cColIndex advances
                ' once per exported column.
                If cptally = 0 Then
                    If cRowIndex = 1 Then
                        oSheet.Cells(cRowIndex, cColIndex) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If

                    cColIndex = cColIndex + 1
                End If


            Next


            ' Column output restarts at 1 and data begins on sheet row 2, below the headers.
            cColIndex = 1
            cRowIndex = cRowIndex + 1

            'Output Cells

            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    ' The same first-row orange test picks the columns for every data row, so all
                    ' sheet rows line up under the headers.
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text
                        ' "0.00" instead of being left blank.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            oSheet.Cells(cRowIndex, cColIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()

                            cColIndex = cColIndex + 1
                        Else
                            oSheet.Cells(cRowIndex, cColIndex) = "0.00"
                            cColIndex = cColIndex + 1

                        End If

                    End If


                    If cptally = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            oSheet.Cells(cRowIndex, cColIndex) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()

                            cColIndex = cColIndex + 1
                        Else
                            oSheet.Cells(cRowIndex, cColIndex) = "0.00"
                            cColIndex = cColIndex + 1

                        End If

                    End If
                Next
                'next row
                cColIndex = 1
                ' After each grid row, writing moves down one sheet row and back to column 1.
                cRowIndex = cRowIndex + 1
            Next


            'Save the Workbook and quit the Excel Application

            oWB.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) _
                                       + "\" + "DEBIT NOTE_REPORT.xlsx")

            ' Reached only if SaveAs succeeded; any failure before this goes to the Catch message.
            MessageBox.Show("Export Successfull-> DEBIT NOTE REPORT")
        Catch ex As Exception

            MessageBox.Show(ex.Message)
        Finally

            ' Finally runs whether or not the export worked, so the Excel instance started above
            ' is always told to quit and its references are dropped.
            oXL.Quit()
            oWB = Nothing
            oXL = Nothing

        End Try


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recolours the rows when a key is released. By then arrow-key movement has changed the
    ''' selection, so the highlight follows it.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True _
               Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
              Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    ''' <summary>
    ''' Performs the same fetch as the grid's Delete key, for mouse users. It fills the
    ''' debitnoteentry form from the current row's entryno, shows btndel and sets update mode.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try

            Dim ds As DataSet
            Dim da As OleDbDataAdapter
            Dim dbcommand As OleDbCommandBuilder
            Dim sql As String
            ds = New DataSet()
            sql = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            da = New OleDbDataAdapter(sql, connection.cnt)
            dbcommand = New OleDbCommandBuilder(da)

            da.Fill(ds, "debitnoteentry")
            ' Positional mapping identical to the grid KeyDown branches. If the table's column
            ' order changes, all three copies must be changed together.
            debitnoteentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
            debitnoteentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
            debitnoteentry.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0)(2)
            debitnoteentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(3)
            debitnoteentry.txttime.Text = ds.Tables(0).Rows(0)(4)
            debitnoteentry.txtname.Text = ds.Tables(0).Rows(0)(5)
            debitnoteentry.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
            debitnoteentry.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
            debitnoteentry.txtmobno.Text = ds.Tables(0).Rows(0)(8)
            debitnoteentry.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
            debitnoteentry.txtnotes.Text = ds.Tables(0).Rows(0)(10)
            debitnoteentry.txtamt.Text = ds.Tables(0).Rows(0)(11)
            debitnoteentry.txtdis.Text = ds.Tables(0).Rows(0)(12)
            debitnoteentry.txttax.Text = ds.Tables(0).Rows(0)(13)
            debitnoteentry.txtadj.Text = ds.Tables(0).Rows(0)(14)
            debitnoteentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0)(15)

            debitnoteentry.txtcashdisper.Text = ds.Tables(0).Rows(0)(16)
            debitnoteentry.txtcashdisamt.Text = ds.Tables(0).Rows(0)(17)
            debitnoteentry.txtrounded.Text = ds.Tables(0).Rows(0)(18)

            debitnoteentry.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
            debitnoteentry.txtreceiveamt.Text = ds.Tables(0).Rows(0)(20)
            debitnoteentry.ComboBox1.Text = ds.Tables(0).Rows(0)(21)

            debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
            ' Item rows are fetched by the same entryno, and the shared reader is closed after
            ' use.
            connection.cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()

            While connection.reader.Read
                With debitnoteentry.DataGridView1debitnoteitemdetail
                    ' Same 28-value reordering as in the KeyDown branches; it must keep the item
                    ' grid's column order.
                    .Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31))
                End With

            End While
            connection.reader.Close()
            debitnoteentry.Show()

            debitnoteentry.Button1.Hide()
            debitnoteentry.Button2.Show()
            debitnoteentry.btndel.Show()
            ' The entry-number boxes are rewritten from grid cell 4 after the form is shown, as in
            ' the key paths.
            debitnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            debitnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            debitnoteentry.Label17.Text = "Update"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
