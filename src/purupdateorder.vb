' Lists purchase order entries from the purchaseentryorder table in a grid, finds them by date
' range or by invoice number, and opens, deletes or exports the chosen entry. Load and Button2
' fill the grid by date and Button1 by invoice number, each clearing the grid and rebuilding the
' txtnetamt total from the netamt column. They all share the class-level cmd, reader and cnt, and
' each closes its reader after its loop before another command runs. Key handlers move focus from
' TextBox1 to the two date pickers, then to Button2, then into the grid. In the grid, Enter opens
' the entry in the purchaseentryorder form for updating, Delete removes it from both tables, and
' Button4 saves the grid as an Excel workbook.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class purupdateorder

    ''' <summary>
    ''' Shows only today's entries on opening: both ends of the BETWEEN range are the date held by
    ''' the homepage form's picker, so the range covers that single day.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button1 searches by invoice number and stays hidden until TextBox1_KeyDown reveals it on
        ' Enter with text present.
        Button1.Hide()
        TextBox1.Select()

        Try
            ' The running total is kept as text and read back with Val on each row, so it has to
            ' start at 0 before the loop.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The # delimiters and month-first format turn the picker value into a date literal in
            ' the SQL text. The grid's five columns take invdate, invno, netamt, accountname and
            ' entryno in that order, and later handlers depend on entryno being in cell 4.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from purchaseentryorder where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read

                With DataGridView1registrationrpt
                    .Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader.Item(4)})
                End With
                ' No rounding happens here, unlike in the Button2 and Button1 searches, so the
                ' total shows whatever digits the sum produces.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter with an empty box moves on to a date search by focusing the
    ''' start picker; otherwise it shows Button1 and focuses it, so a second Enter runs the invoice
    ''' search.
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

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Date-range search over the two pickers, inclusive at both ends. After filling the grid it
    ''' repaints the row colours and puts focus in the grid, so the grid's key handlers take over.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from purchaseentryorder where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read

                With DataGridView1registrationrpt
                    .Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader.Item(4)})
                End With
                ' Rounds the running total to two places on each row. For example, a total of 10.5
                ' plus a netamt of 2.333 gives 12.833, which is stored as 12.83.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Repaints every row: a row is gray on white if any of its five cells is selected,
        ' otherwise black on white. The same loop appears in CellClick and KeyUp, and it reads
        ' exactly cells 0 to 4, so it depends on the grid keeping five columns.
        For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    ''' <summary>
    ''' Invoice-number search using the text in TextBox1, passed as an OleDb parameter. OleDb
    ''' matches ? placeholders by position, so the name given here does not affect the match.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The query and its loop run twice against the same invoice number, and each run
            ' appends its rows and adds their netamt to the same total.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from purchaseentryorder where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                With DataGridView1registrationrpt
                    .Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader.Item(4)})
                End With
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            Loop
            reader.Close()

            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from purchaseentryorder where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                With DataGridView1registrationrpt
                    .Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader.Item(4)})
                End With
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            Loop

            reader.Close()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
        For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        DataGridView1registrationrpt.Select()
    End Sub


    ''' <summary>
    ''' Moves the gray highlight to the row holding the clicked cell.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick

        For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape sends focus back to the start date picker. Enter opens the current row's entry for
    ''' editing and Delete removes it; both identify the entry by the entryno in cell 4.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            Try
                Dim ds As New DataSet
                Dim str As String
                Dim sda As OleDbDataAdapter
                Dim scb As OleDbCommandBuilder

                ' Val turns the cell value into a number, so entryno appears unquoted as a numeric
                ' literal in the query.
                str = "select * from purchaseentryorder where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

                sda = New OleDbDataAdapter(str, cnt)
                scb = New OleDbCommandBuilder(sda)

                ' If no header row has that entryno, Rows(0) below throws and the Catch shows the
                ' message before the other form is touched.
                sda.Fill(ds, "purchaseentryorder")

                ' The purchaseentryorder form is filled by column position in the table, not by
                ' column name, so a change to the table's column order changes which field lands
                ' in which box. Column 0 goes to both txtentryno and txtinvnoauoto.
                purchaseentryorder.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                purchaseentryorder.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                purchaseentryorder.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(2)
                purchaseentryorder.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                purchaseentryorder.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                purchaseentryorder.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                purchaseentryorder.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                purchaseentryorder.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                purchaseentryorder.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                purchaseentryorder.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                purchaseentryorder.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                purchaseentryorder.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                purchaseentryorder.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                purchaseentryorder.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                purchaseentryorder.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                purchaseentryorder.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                purchaseentryorder.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                purchaseentryorder.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                purchaseentryorder.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                purchaseentryorder.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                purchaseentryorder.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                purchaseentryorder.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)

                ' Clears the target grid first, so the detail lines of a previously opened entry
                ' do not stay in it.
                purchaseentryorder.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from purchaseentrydetailorder where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader

                Do While reader.Read

                    With purchaseentryorder.DataGridView1
                        ' This list sets the column order of the target grid. Reader positions are
                        ' picked out of sequence, for example 12 before 9 and 0 near the end, so
                        ' it must be changed together with the grid's columns in
                        ' purchaseentryorder.
                        .Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31)})
                    End With

                Loop

                reader.Close()


                ' After loading, the other form is made owned by this one and shown. Hiding
                ' Button1, showing Button2, checking CheckBox1 and setting Label17 to "Update" put
                ' it into its update state instead of new-entry mode.
                Me.AddOwnedForm(purchaseentryorder)
                purchaseentryorder.Show()
                purchaseentryorder.Button1.Hide()
                purchaseentryorder.CheckBox1.Checked = True
                purchaseentryorder.Label17.Text = "Update"
                purchaseentryorder.Button2.Show()
            Catch ex As Exception

                MsgBox(ex.Message)
            End Try
        End If

        If e.KeyCode = Keys.Delete Then

            ' Asks for confirmation, showing the entryno. Only a Yes answer deletes anything.
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                ' The header row goes first and its detail rows second, both matched on entryno.
                ' Then the grid row is removed without querying the table again.
                cmd = New OleDbCommand("delete from purchaseentryorder where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from purchaseentrydetailorder where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
                cmd.ExecuteNonQuery()


                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)

            End If

        End If
    End Sub
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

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
    ''' Saves the grid to PUR_ORDER_REPORT.xlsx on the desktop, with headers in row 1 and data from
    ''' row 2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xla As New Excel.Application
        Dim wb As Excel._Workbook = xla.Workbooks.Add
        Dim ws As Excel._Worksheet = Nothing
        Try
            ws = wb.ActiveSheet
            ws.Name = "ExportedFromDatGrid"
            Dim rowcount As Integer = 1
            Dim columncount As Integer = 1
            ' Set to 1 when any cell in the grid's first row has an orange background. Then only
            ' the columns that are orange in that first row are exported; otherwise every column
            ' is exported.
            Dim hiddencolumn As Integer = 0

            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' Rows(0) throws if the grid is empty. The Catch then shows the message and
                ' Finally still quits Excel.
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    hiddencolumn = 1
                End If
            Next
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    ' rowcount is still 1 throughout this header loop, so these checks always
                    ' pass. columncount advances once for each header written.
                    If rowcount = 1 Then
                        ws.Cells(rowcount, columncount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    columncount = columncount + 1
                End If
                If hiddencolumn = 0 Then
                    If rowcount = 1 Then
                        ws.Cells(rowcount, columncount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    columncount = columncount + 1
                End If
            Next
            columncount = 1
            rowcount = rowcount + 1

            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' An empty cell is written as "0.00". Values are written as text via
                        ' ToString, so Excel gets strings rather than typed numbers or dates.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(rowcount, columncount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            columncount = columncount + 1
                        Else
                            ws.Cells(rowcount, columncount) = "0.00"
                            columncount = columncount + 1
                        End If
                    End If
                    If hiddencolumn = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(rowcount, columncount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            columncount = columncount + 1
                        Else
                            ws.Cells(rowcount, columncount) = "0.00"
                            columncount = columncount + 1
                        End If
                    End If
                Next
                ' Resets to the first sheet column for the next grid row. Sheet rows run one ahead
                ' of grid rows because the header takes row 1.
                columncount = 1
                rowcount = rowcount + 1
            Next
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_ORDER_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PUR ORDER REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export failed, so Excel is closed and the references dropped
            ' after both success and error.
            xla.Quit()
            wb = Nothing
            xla = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repaints the highlight after a key is released, once the grid has moved its selection, so
    ''' the gray row follows the arrow keys.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub
End Class
