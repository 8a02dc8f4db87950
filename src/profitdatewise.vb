' Builds a per-day sales and profit report from the saleentry and saleentrydetail tables and shows
' it in DataGridView1, then lets the user export it to Excel or send it to the printshow form.
' Button16 fills the grid first: it adds one row per distinct invoice date, then runs one
' aggregate query per column for each date. It finishes by deriving the last two columns in
' memory. The export (Button13) and print (Button12) handlers only read whatever the grid holds,
' so they give useful output only after Button16 has loaded it. Keyboard and click handlers switch
' between the date-entry box and the results, keep the selected row highlighted, and open related
' forms.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Net
Imports System.Drawing.Printing
Public Class profitdatewise
    Dim opdr As Decimal
    Dim opcr As Decimal
    Dim opbalance As Decimal
    Dim dramttotal As Decimal
    Dim cramttotal As Decimal
    Dim hospitalexp As Decimal
    Dim totallooseqty As Decimal
    Dim balance As Integer
    Dim totop As Integer
    Dim totdr As Integer
    Dim totc As Integer
    Dim totb As Integer
    Dim partymob As Integer
    Dim inc As Integer = 0
    Dim request As System.Net.WebRequest
    ''' <summary>
    ''' Exports grid columns 1 to 5 into a copy of the ladgerall.xlsx template placed on the
    ''' desktop, then saves that copy through Excel interop.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' If the template is missing or the desktop file cannot be written, the message is
            ' shown and the handler exits before Excel is started.
            FileCopy(Application.StartupPath & "\EXPORT_FILE\ladgerall.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\ladgerall.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim excelapp As New Microsoft.Office.Interop.Excel.ApplicationClass()
        excelapp.Visible = True
        excelapp.Workbooks.Add()
        Dim workSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' The workbook is opened from the desktop copy, so the template under EXPORT_FILE is never
        ' changed by the export.
        Dim workBook As Microsoft.Office.Interop.Excel.Workbook = excelapp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\ladgerall.xlsx")
        workSheet = workBook.Worksheets(1)
        Dim dramountxcel, cramountxcel As Decimal
        dramountxcel = 0
        cramountxcel = 0
        ' Grid row i goes to sheet row 6 + i. For example, the third grid row (i = 2) lands on row
        ' 8, which leaves rows 1 to 5 for the header cells written below.
        Dim rowexcel As Integer = 6
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1

            ' Grid column 0 (the date) is not exported. Grid cells 1 to 5 map one-to-one onto
            ' sheet columns 1 to 5.
            workSheet.Cells(rowexcel, 1).value = DataGridView1.Rows(i).Cells(1).Value
            workSheet.Cells(rowexcel, 2).value = DataGridView1.Rows(i).Cells(2).Value
            workSheet.Cells(rowexcel, 3).value = DataGridView1.Rows(i).Cells(3).Value
            workSheet.Cells(rowexcel, 4).value = DataGridView1.Rows(i).Cells(4).Value

            workSheet.Cells(rowexcel, 5).value = DataGridView1.Rows(i).Cells(5).Value

            rowexcel += 1

        Next

        ' The company name goes into B2 and the selected period into B3. These are written after
        ' the data rows, so they do not depend on the row count.
        workSheet.Cells(2, 2).value = homepage.Labelcompany.Text
        workSheet.Cells(3, 2).value = DateTimePicker1from.Text & " To " & DateTimePicker1to.Text
        ' Alerts are switched off so that Save completes without Excel stopping to ask the user
        ' for confirmation.
        excelapp.DisplayAlerts = False
        workBook.Save()
        MsgBox("Success To Excel Export")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Buttons 10 and 11 both open paymentreceipt as a form owned by this one, so it stays in front
    ''' of this form and is minimized and closed along with it.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Opens saleentry the same way, as an owned form.
        Me.AddOwnedForm(saleentry)
        saleentry.Show()

    End Sub

    ''' <summary>
    ''' The results area stays hidden until Button16 finds at least one date. Escape in the grid
    ''' hides it again.
    ''' </summary>
    Private Sub ladgeraccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        GroupBox2.Hide()
        DataGridView1.Hide()

    End Sub

    ''' <summary>
    ''' Only the visibility of the date column changes. Its values stay in the grid, so the Enter
    ''' handler can still read cell 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            DataGridView1.Columns.Item(0).Visible = False
        Else
            DataGridView1.Columns.Item(0).Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Repaints every row on each click. Any row with a selected cell among cells 0 to 5 turns gray
    ''' on white, and every other row is reset to white with black text, which clears the previous
    ''' highlight. Cell 6 is not part of the test.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape returns to the date-entry box in GroupBox4 and hides the results. Enter opens
    ''' salereport with both of its pickers set to the current row's date, so that report covers
    ''' that single day.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox4.Show()

            GroupBox1.Hide()
            GroupBox2.Hide()
            DataGridView1.Hide()
            DateTimePicker1from.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            Me.AddOwnedForm(salereport)
            salereport.Show()
            salereport.DateTimePicker1from.Text = DataGridView1.CurrentRow.Cells(0).Value
            salereport.DateTimePicker1to.Text = DataGridView1.CurrentRow.Cells(0).Value

        End If

    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

    End Sub

    ''' <summary>
    ''' Up and Down move focus from the text box into the grid so the user can browse it by
    ''' keyboard.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Up Then

            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Down Then

            DataGridView1.Select()
        End If
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbgroupname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Sends the grid to the printshow form through the reporta table. Rows whose cell 1 reads
    ''' "Total :" are removed first, so only data rows are written.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
' After each removal the scan restarts from the top. The For bound is fixed when the loop starts
' and removal shifts the later rows up, so continuing the same loop would skip a row or index past
' the end.
again:
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            If Convert.ToString(DataGridView1.Rows(i).Cells(1).Value) = "Total :" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo again
            End If
        Next

        Try
            Dim j As Integer

            ' reporta is emptied before the inserts, so it holds exactly one row per remaining
            ' grid row from this run.
            connection.cmd = New OleDbCommand("delete from reporta", cnt)
            connection.cmd.ExecuteNonQuery()

            ' Each insert stores the same header values plus one grid row's cells. Literal zeros
            ' fill r7, r8, r12, r17 and r19.
            For j = 0 To DataGridView1.Rows.Count - 1 Step +1


                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,procode,r19,r20,r21,r22) values(?,?,?,?,?,?,'" & 0 & "','" & 0 & "','" & j + 1 & "',?,?,'" & 0 & "',?,?,?,'" & 0 & "',?," & j + 1 & ",'" & 0 & "',?,?,?)", cnt)
                ' OleDb binds "?" placeholders by position, not by name. These Add calls must stay
                ' in the same order as the placeholders: 4 header fields, GST number and state, grid cells 1 to 5, the
                ' period text, then txtdr, txtcr and txtbal. r9 and procode carry j + 1, which is
                ' the row number starting at 1.
                connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labelmob1.Text)
                connection.cmd.Parameters.AddWithValue("?", accountwork.Labelgstno.Text)
                connection.cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(1).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(2).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(3).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(4).Value))
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(5).Value))
                connection.cmd.Parameters.AddWithValue("?", homepage.DateTimePicker1.Text & " TO " & homepage.DateTimePicker2.Text)
                connection.cmd.Parameters.AddWithValue("?", txtdr.Text)
                connection.cmd.Parameters.AddWithValue("?", txtcr.Text)
                connection.cmd.Parameters.AddWithValue("?", txtbal.Text)
                connection.cmd.ExecuteNonQuery()

            Next

            ' printshow is reached only if the delete and every insert succeed. Any failure jumps
            ' to the Catch and the form is not shown.
            printshow.Label1printshow.Text = "groupoutstanding"
            printshow.Show()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Applies the same highlighting as CellClick, so moving through the grid with the arrow keys
    ''' keeps the current row marked as well.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp

        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    Private Sub cmbarea_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbarea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the report. Each grid row is one invoice date. Cell 1 holds the invoice count, cell 2
    ''' the summed netamt, cell 3 the summed itemwaiseprofit and cell 6 the summed totalloose. Cells
    ''' 4 and 5 are computed afterwards from cells 2 and 3.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' "ALL" takes every date found in saleentry. Any other choice limits the dates to the
        ' range in DateTimePicker1from and DateTimePicker1to.
        If cmbshowtype.Text = "ALL" Then
            Try
                DataGridView1.Rows.Clear()
                ' Rows.Clear runs first, so a repeated click replaces the earlier result instead
                ' of adding to it. Each distinct date becomes a new row with only cell 0 filled.
                connection.cmd = New OleDbCommand("select distinct invdate from saleentry ", cnt)

                connection.reader = connection.cmd.ExecuteReader



                While connection.reader.Read()

                    DataGridView1.Rows.Add(connection.reader.Item(0))

                End While
                ' The reader is closed before the next command reuses the same connection. The
                ' same order is kept after each query below.
                connection.reader.Close()

                Dim j, i As Integer

                For j = 0 To DataGridView1.Rows.Count - 1 Step 1

                    ' The stored date is passed through the datefromsale picker so that its Value
                    ' can be formatted as MM-dd-yyyy inside the # date literals.
                    datefromsale.Text = DataGridView1.Rows(j).Cells(0).Value

                    ' Both ends of BETWEEN are the same date, so each aggregate covers exactly
                    ' that one day. Each query returns a single row, so the While loop assigns
                    ' once.
                    connection.cmd = New OleDbCommand("select count(invno) from saleentry where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView1.Rows(j).Cells(1).Value = connection.reader.Item(0)
                    End While
                    connection.reader.Close()

                    connection.cmd = New OleDbCommand("select sum(netamt) from saleentry where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "#", cnt)

                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(2).Value = connection.reader.Item(0)

                    End While


                    connection.reader.Close()
                    ' The two saleentrydetail sums skip lines whose seriesname is RETURN. The
                    ' count and netamt queries on saleentry apply no such filter.
                    connection.cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and seriesname<>'RETURN'", cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(6).Value = connection.reader.Item(0)

                    End While
                    connection.reader.Close()


                    connection.cmd = New OleDbCommand("select sum(itemwaiseprofit) from saleentrydetail where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and seriesname<>'RETURN'", cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(3).Value = connection.reader.Item(0)

                    End While
                    connection.reader.Close()

                Next
                For i = 0 To DataGridView1.Rows.Count - 1 Step 1
                    ' Cell 4 is cell 2 minus cell 3, rounded to 2 places. Cell 5 is cell 3 as a
                    ' percentage of cell 2. For example, netamt 1000 and profit 150 give 850 and
                    ' "15%". Val returns a Double, so a zero cell 2 gives Infinity or NaN instead
                    ' of raising an error.
                    DataGridView1.Rows(i).Cells(4).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(2).Value) - Val(DataGridView1.Rows(i).Cells(3).Value), 2)
                    DataGridView1.Rows(i).Cells(5).Value = CStr(Math.Round(Val(DataGridView1.Rows(i).Cells(3).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(2).Value), 2)) & "%"

                Next
                ' When no date matched, the results stay hidden and the handler exits after the
                ' message. Otherwise the date box is swapped for the results and focus moves to
                ' the grid.
                If DataGridView1.Rows.Count = 0 Then
                    GroupBox1.Hide()
                    GroupBox2.Hide()
                    DataGridView1.Hide()
                    MsgBox("<-- Sorry No Any Record -->")
                    Exit Sub
                Else
                    GroupBox1.Show()
                    GroupBox2.Show()
                    DataGridView1.Show()
                    GroupBox4.Hide()
                    DataGridView1.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            ' This branch repeats the ALL branch step for step. The only difference is that the
            ' first query limits invoice dates to the picker range, with both ends inclusive. A
            ' change to one branch has to be made in the other as well.
            Try
                DataGridView1.Rows.Clear()
                ' Both picker values are formatted MM-dd-yyyy for the # literals, so the range
                ' does not depend on how the pickers display their text.
                connection.cmd = New OleDbCommand("select distinct invdate from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)

                connection.reader = connection.cmd.ExecuteReader



                While connection.reader.Read()

                    DataGridView1.Rows.Add(connection.reader.Item(0))

                End While
                connection.reader.Close()

                Dim j, i As Integer

                For j = 0 To DataGridView1.Rows.Count - 1 Step 1

                    datefromsale.Text = DataGridView1.Rows(j).Cells(0).Value

                    connection.cmd = New OleDbCommand("select count(invno) from saleentry where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView1.Rows(j).Cells(1).Value = connection.reader.Item(0)
                    End While
                    connection.reader.Close()

                    connection.cmd = New OleDbCommand("select sum(netamt) from saleentry where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "#", cnt)

                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(2).Value = connection.reader.Item(0)

                    End While


                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select sum(totalloose) from saleentrydetail where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and seriesname<>'RETURN'", cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(6).Value = connection.reader.Item(0)

                    End While
                    connection.reader.Close()


                    connection.cmd = New OleDbCommand("select sum(itemwaiseprofit) from saleentrydetail where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and seriesname<>'RETURN'", cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()

                        DataGridView1.Rows(j).Cells(3).Value = connection.reader.Item(0)

                    End While
                    connection.reader.Close()

                Next
                ' Uses the same derivation as in the ALL branch: cell 2 minus cell 3, and cell 3
                ' times 100 divided by cell 2, each rounded to 2 places.
                For i = 0 To DataGridView1.Rows.Count - 1 Step 1
                    DataGridView1.Rows(i).Cells(4).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(2).Value) - Val(DataGridView1.Rows(i).Cells(3).Value), 2)
                    DataGridView1.Rows(i).Cells(5).Value = CStr(Math.Round(Val(DataGridView1.Rows(i).Cells(3).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(2).Value), 2)) & "%"

                Next
                If DataGridView1.Rows.Count = 0 Then
                    GroupBox1.Hide()
                    GroupBox2.Hide()
                    DataGridView1.Hide()
                    MsgBox("<-- Sorry No Any Record -->")
                    Exit Sub
                Else
                    GroupBox1.Show()
                    GroupBox2.Show()
                    DataGridView1.Show()
                    GroupBox4.Hide()
                    DataGridView1.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Escape in the from-date picker closes the whole form, because the results are not shown
    ''' while the date box has focus.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.Close()
        End If
    End Sub

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

End Class
