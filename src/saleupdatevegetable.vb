' Lists green-vegetable sale entries from the salegreenveg table in a header grid, filtered by
' today's date on load, by a chosen date range, or by invoice number, and keeps a running total of
' their net amounts in txtnetamt. Every handler reuses the shared cmd, reader and cnt objects, so
' each reader must be closed before the next query runs on the same connection. Column 4 of the
' header grid holds entryno, which keys every lookup: the line items from salegreenvegdetails are
' shown in the second grid, and a whole entry is copied into the salevegetable form for editing or
' deletion. The header grid can also be exported to an Excel workbook on the desktop.
Imports System.Data
Imports System.Data.OleDb

Public Class saleupdatevegetable

    ''' <summary>
    ''' Button1 starts hidden and is shown only after something is typed in TextBox1 and Enter is
    ''' pressed, so the invoice search is reached only with input. The between filter uses the same
    ''' day for both ends, so only today's entries are shown. Access date literals are enclosed in #
    ''' and read in month-day-year order, which is why the MM-dd-yyyy format is used.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try

            ' The total is reset before the grid is refilled, so repeated loads do not add to an
            ' older sum.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenveg where entrydate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read() = True)
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                ' Adds to the running total without rounding. For example, amounts of 120.5 and 80
                ' give "120.5" after the first row and "200.5" after the second.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
            reader.Close()

        Catch ex As Exception
            ' The reader is shared, so it is closed here as well; otherwise an open reader would
            ' block the next command on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
   
    ''' <summary>
    ''' Drives keyboard navigation. Escape closes the form. Enter with an empty box skips to the
    ''' date-range picker. Enter with text reveals Button1 and focuses it, so a second Enter runs
    ''' the invoice search.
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
    ''' Runs the date-range search from start to end inclusive, then re-applies the row highlight
    ''' and moves focus into the grid so the arrow keys and Enter act on the results.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenveg where entrydate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read() = True)
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
               

                ' Each step rounds to two decimals so floating-point drift does not build up. For
                ' example, 0.1 plus 0.2 is shown as 0.3 and not 0.30000000000000004.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()


        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' A row is painted gray with white text if any of its five cells is selected, and white
        ' with black text otherwise. This makes the whole current row stand out even when a single
        ' cell is clicked.
        Dim I As Integer
        For I = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(I).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If
       
        Next
        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenveg where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            reader = cmd.ExecuteReader
            While (reader.Read() = True)
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Applies the same row highlighting as the date search, so the grid looks the same after
        ' either search.
        Dim I As Integer
        For I = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(I).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If
         
        Next
        DataGridView1registrationrpt.Select()

     
    End Sub

    ''' <summary>
    ''' On a click, repaints the row highlight and then reloads the line items for the current row's
    ''' entryno into the second grid. The first 16 columns of each detail record are copied in
    ''' order.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim I As Integer
        For I = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(I).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If
            
        Next
        DataGridView1.Rows.Clear()
        ' The entryno is taken from cell 4 through Val, so non-numeric text becomes 0 and is
        ' embedded directly in the SQL as a number.
        cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))
           
        End While
        reader.Close()
        

    End Sub

    ''' <summary>
    ''' This handler is attached to content clicks on the header grid, not the detail grid. It
    ''' reloads the same detail rows for the current row, so it gives the same result as the
    ''' cell-click handler.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))

        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Handles keys in the header grid. Escape clears the highlight and returns focus to the start
    ''' date. Enter opens the selected entry in salevegetable for editing. Delete opens it with the
    ''' delete button shown.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim I As Integer
            For I = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(I).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(4).Selected = True Then
                    ' Selected rows go back to white on black. Unselected rows only have their
                    ' text set to black, because their background is already white from the
                    ' highlight routine.
                    DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()


        End If

        If e.KeyCode = Keys.Enter Then
            ' AddOwnedForm makes salevegetable owned by this form, so Windows keeps it above this
            ' form and minimizes or closes it along with it. The form is shown before its fields
            ' are filled.
            AddOwnedForm(salevegetable)
            salevegetable.Show()
            Try
                Dim ds1 As New DataSet
                Dim cmdstr1 As String = "select * from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da1 As New OleDbDataAdapter(cmdstr1, cnt)
                Dim cb1 As New OleDbCommandBuilder(da1)
                ' If no header row matches, Rows(0) throws; the Catch shows the message and the
                ' edit form stays open but empty.
                da1.Fill(ds1, "salegreenveg")
                ' Fields are read by position from select *, so the column order of salegreenveg
                ' must match these indexes. For example, index 13 is copied to the net amount and
                ' 25 to the rounded amount.
                salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
                salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
                salevegetable.DATETIMEPIKERreg.Text = ds1.Tables(0).Rows(0).Item(1)
                salevegetable.txtname.Text = ds1.Tables(0).Rows(0).Item(2)
                ' The name is also copied into txtnameeditchange, which only this Enter path
                ' fills.
                salevegetable.txtnameeditchange.Text = ds1.Tables(0).Rows(0).Item(2)
                salevegetable.txtmobno.Text = ds1.Tables(0).Rows(0).Item(3)
                salevegetable.txtaddress1.Text = ds1.Tables(0).Rows(0).Item(4)
                salevegetable.txtinvnoparty.Text = ds1.Tables(0).Rows(0).Item(5)
                salevegetable.txtvanno.Text = ds1.Tables(0).Rows(0).Item(6)
                salevegetable.txttransportname.Text = ds1.Tables(0).Rows(0).Item(7)
                salevegetable.ComboBox1.Text = ds1.Tables(0).Rows(0).Item(8)
                salevegetable.cmbrefby.Text = ds1.Tables(0).Rows(0).Item(9)
                salevegetable.txtamt.Text = ds1.Tables(0).Rows(0).Item(10)
                salevegetable.txtdis.Text = ds1.Tables(0).Rows(0).Item(11)
                salevegetable.txttax.Text = ds1.Tables(0).Rows(0).Item(12)
                salevegetable.txtnetamt.Text = ds1.Tables(0).Rows(0).Item(13)

                salevegetable.txttransportcharge.Text = ds1.Tables(0).Rows(0).Item(15)
                salevegetable.txtcarringcharge.Text = ds1.Tables(0).Rows(0).Item(16)
                salevegetable.txtgaddicharge.Text = ds1.Tables(0).Rows(0).Item(17)
                salevegetable.txtlabourcharge.Text = ds1.Tables(0).Rows(0).Item(18)
                salevegetable.txtothercharge.Text = ds1.Tables(0).Rows(0).Item(19)
                salevegetable.txtfareamt.Text = ds1.Tables(0).Rows(0).Item(20)
                salevegetable.txtnotes.Text = ds1.Tables(0).Rows(0).Item(24)
                salevegetable.txtrounded.Text = ds1.Tables(0).Rows(0).Item(25)
                ' The total charge is rebuilt from the five charge fields, not read from the
                ' table. Val treats blank or non-numeric text as 0, so charges of 50, 20, blank,
                ' 30 and 0 give 100.
                salevegetable.txttotalcharge.Text = Val(salevegetable.txttransportcharge.Text) + Val(salevegetable.txtcarringcharge.Text) + Val(salevegetable.txtgaddicharge.Text) + Val(salevegetable.txtlabourcharge.Text) + Val(salevegetable.txtothercharge.Text)


                salevegetable.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read() = True)
                    ' This path passes a 17th value, detail column 20, into the edit grid, which
                    ' the other detail loads do not do.
                    salevegetable.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(20))


                End While
                reader.Close()
                ' Button5 on the edit form is hidden while an existing entry is loaded.
                salevegetable.Button5.Hide()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The delete path fills only the header fields up to index 13 and the first 16 detail
        ' columns. It then shows the form, forces rounding on, and reveals btndel so the user can
        ' delete the loaded entry there.
        If e.KeyCode = Keys.Delete Then
            Try
                Dim ds1 As New DataSet
                Dim cmdstr1 As String = "select * from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da1 As New OleDbDataAdapter(cmdstr1, cnt)
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "salegreenveg")
                salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
                salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
                salevegetable.DATETIMEPIKERreg.Text = ds1.Tables(0).Rows(0).Item(1)
                salevegetable.txtname.Text = ds1.Tables(0).Rows(0).Item(2)
                salevegetable.txtmobno.Text = ds1.Tables(0).Rows(0).Item(3)
                salevegetable.txtaddress1.Text = ds1.Tables(0).Rows(0).Item(4)
                salevegetable.txtinvnoparty.Text = ds1.Tables(0).Rows(0).Item(5)
                salevegetable.txtvanno.Text = ds1.Tables(0).Rows(0).Item(6)
                salevegetable.txttransportname.Text = ds1.Tables(0).Rows(0).Item(7)
                salevegetable.ComboBox1.Text = ds1.Tables(0).Rows(0).Item(8)
                salevegetable.cmbrefby.Text = ds1.Tables(0).Rows(0).Item(9)
                salevegetable.txtamt.Text = ds1.Tables(0).Rows(0).Item(10)
                salevegetable.txtdis.Text = ds1.Tables(0).Rows(0).Item(11)
                salevegetable.txttax.Text = ds1.Tables(0).Rows(0).Item(12)
                salevegetable.txtnetamt.Text = ds1.Tables(0).Rows(0).Item(13)
                salevegetable.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read() = True)
                    salevegetable.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))


                End While
                reader.Close()
                ' Here the form is shown after it is filled, unlike the Enter path, which shows it
                ' first.
                AddOwnedForm(salevegetable)
                salevegetable.Show()
                salevegetable.Button5.Hide()
                salevegetable.chkroundedoff.Checked = True
                salevegetable.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves on to the end date; Escape goes back to the invoice box. Together these give a
    ''' keyboard-only path from invoice to dates to search.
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
    ''' Enter moves focus to the date-search button; Escape jumps to the results grid.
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
    ''' Exports the header grid to a new Excel workbook through COM interop and saves it as
    ''' PUR_REPORT.xlsx on the desktop. Excel is quit in Finally so no Excel process is left running
    ''' after an error.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xlWb As Microsoft.Office.Interop.Excel._Workbook = xlapp.Workbooks.Add
        Dim xlWs As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try

            xlWs = xlWb.ActiveSheet
            xlWs.Name = "ExportedFromDatGrid"
            Dim rowsexcel As Integer = 1
            Dim colexcel As Integer = 1
            ' Set to 1 if any column's first-row cell has an orange background. In that case only
            ' orange columns are exported; otherwise every column is exported. Reading Rows(0)
            ' needs at least one grid row, and an empty grid raises an exception that the Catch
            ' reports.
            Dim chkunwanted As Integer = 0
            For colhead = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(colhead).Style.BackColor = Color.Orange Then
                    chkunwanted = 1
                End If

            Next

            ' Writes headers into row 1. For example, with orange on grid columns 1 and 2, their
            ' headers land in Excel columns 1 and 2; with no orange, all five headers land in
            ' columns 1 to 5.
            For colhead = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(colhead).Style.BackColor = Color.Orange Then

                    ' rowsexcel is always 1 inside this loop, so this check always passes.
                    If rowsexcel = 1 Then
                        xlWs.Cells(rowsexcel, colexcel) = DataGridView1registrationrpt.Columns(colhead).HeaderText
                    End If

                    
                    colexcel = colexcel + 1

                End If
                If chkunwanted = 0 Then
                    If rowsexcel = 1 Then
                        xlWs.Cells(rowsexcel, colexcel) = DataGridView1registrationrpt.Columns(colhead).HeaderText
                    End If
                    colexcel = colexcel + 1
                End If


            Next colhead
            colexcel = 1
            rowsexcel = rowsexcel + 1

            ' Excel rows start at 2, below the headers, and colexcel is reset to 1 for each grid
            ' row. Orange status is read from grid row 0, so column selection is the same for
            ' every row.
            For rowhead = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For colhead = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(colhead).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text 0.00
                        ' so the column still lines up.
                        If DataGridView1registrationrpt.Rows(rowhead).Cells(colhead).Value <> Nothing Then
                            xlWs.Cells(rowsexcel, colexcel) = DataGridView1registrationrpt.Rows(rowhead).Cells(colhead).Value.ToString()
                            colexcel = colexcel + 1
                        Else
                            xlWs.Cells(rowsexcel, colexcel) = "0.00"
                            colexcel = colexcel + 1
                        End If

                    End If
                    If chkunwanted = 0 Then
                        If DataGridView1registrationrpt.Rows(rowhead).Cells(colhead).Value <> Nothing Then
                            xlWs.Cells(rowsexcel, colexcel) = DataGridView1registrationrpt.Rows(rowhead).Cells(colhead).Value.ToString()
                            colexcel = colexcel + 1
                        Else
                            xlWs.Cells(rowsexcel, colexcel) = "0.00"
                            colexcel = colexcel + 1
                        End If

                    End If


                Next colhead
                colexcel = 1
                rowsexcel = rowsexcel + 1
            Next rowhead
            ' SaveAs replaces the same desktop file name on each export.
            xlWb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PUR REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs whether or not the export succeeded; clearing the references lets the COM
            ' objects be released.
            xlapp.Quit()
            xlWb = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keyboard moves through the grid trigger KeyUp, so the highlight and detail grid follow the
    ''' current row just as a mouse click does.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim I As Integer
        For I = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(I).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(I).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))

        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Does the same as the Delete key in the grid: it loads the current row's entry into
    ''' salevegetable, shows it with rounding forced on, and reveals the delete button.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim ds1 As New DataSet
            ' Needs a current row in the header grid; with none, CurrentRow is Nothing and the
            ' exception is shown by the Catch.
            Dim cmdstr1 As String = "select * from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da1 As New OleDbDataAdapter(cmdstr1, cnt)
            Dim cb1 As New OleDbCommandBuilder(da1)
            da1.Fill(ds1, "salegreenveg")
            salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
            salevegetable.txtinvnoauoto.Text = ds1.Tables(0).Rows(0).Item(0)
            salevegetable.DATETIMEPIKERreg.Text = ds1.Tables(0).Rows(0).Item(1)
            salevegetable.txtname.Text = ds1.Tables(0).Rows(0).Item(2)
            salevegetable.txtmobno.Text = ds1.Tables(0).Rows(0).Item(3)
            salevegetable.txtaddress1.Text = ds1.Tables(0).Rows(0).Item(4)
            salevegetable.txtinvnoparty.Text = ds1.Tables(0).Rows(0).Item(5)
            salevegetable.txtvanno.Text = ds1.Tables(0).Rows(0).Item(6)
            salevegetable.txttransportname.Text = ds1.Tables(0).Rows(0).Item(7)
            salevegetable.ComboBox1.Text = ds1.Tables(0).Rows(0).Item(8)
            salevegetable.cmbrefby.Text = ds1.Tables(0).Rows(0).Item(9)
            salevegetable.txtamt.Text = ds1.Tables(0).Rows(0).Item(10)
            salevegetable.txtdis.Text = ds1.Tables(0).Rows(0).Item(11)
            salevegetable.txttax.Text = ds1.Tables(0).Rows(0).Item(12)
            salevegetable.txtnetamt.Text = ds1.Tables(0).Rows(0).Item(13)
            salevegetable.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read() = True)
                salevegetable.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))


            End While
            reader.Close()
            AddOwnedForm(salevegetable)
            salevegetable.Show()
            salevegetable.Button5.Hide()
            salevegetable.chkroundedoff.Checked = True
            salevegetable.btndel.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
