' Lists green-vegetable purchase entries from the purgreenveg table in
' DataGridView1registrationrpt and keeps their summed totalnetamt in txtnetamt. On load the list
' holds only the home page's current date; Button2 reloads it for a date range and Button1 for one
' invoice number. Each grid row carries entryno in its fifth column, which Enter, Delete or
' Button6 use to fill the purchasevegetable form with that entry's header and item lines and show
' it as an owned form. After loads, clicks and key presses, rows are repainted so any row with a
' selected cell shows gray. Button4 writes the grid to an Excel workbook on the desktop, and key
' handlers move focus from TextBox1 through the date pickers to Button2 and the grid.
Imports System.Data.OleDb
Public Class purupdatevegetable

    ''' <summary>
    ''' Runs when the form opens. It fills the grid with entries dated on homepage's picker value,
    ''' using that date as both ends of BETWEEN. Button1 stays hidden until an invoice number is
    ''' typed and Enter is pressed.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try
            ' Resets the running total before rows are added, because the loop adds each row's
            ' amount to whatever the box already shows.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Date literals use # delimiters and month-first order. Giving the same date for both
            ' bounds returns one day's entries, sorted by entryno.
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from purgreenveg where entrydate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                ' The total is read back from the text box with Val and added to on every row,
                ' without rounding. Rows of 10.5 and 20.25 give "10.5" and then "30.75".
                txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
   
    ''' <summary>
    ''' Escape closes the form. Enter with an empty box sends focus to the range search. Enter with
    ''' text shows Button1 and focuses it, so a second Enter or Space runs the invoice search.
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
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid for the inclusive range from DateTimePicker1start to DateTimePicker1end,
    ''' recomputes the total, repaints the selection highlight and focuses the grid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from purgreenveg where entrydate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                ' Rounding after each addition keeps the text at two decimals. For example, 0.1
                ' plus 0.2 shows "0.3" rather than a long binary fraction.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            ' Closing the shared reader on failure keeps an open reader from blocking the next
            ' command on cnt.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' A row counts as selected when any of its five cells is selected. Every row is repainted,
        ' so earlier gray rows go back to white.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Puts focus in the grid so Enter or Delete can act on the current row at once.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    ''' <summary>
    ''' Looks up entries whose invno equals TextBox1's text exactly and shows them the same way as
    ''' the range search. If several entries share the number, all are listed and their totals
    ''' summed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' OleDb binds ? placeholders by position, so the name given to the parameter below
            ' does not matter. Only its order does.
            cmd = New OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from purgreenveg where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Repaints the highlight after a mouse click, using the same five-cell rule as the search
    ''' buttons.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Escape clears the highlight and returns focus to the start date. Enter opens the current
    ''' entry in purchasevegetable, and Delete opens it with btndel shown.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    ' Selected rows go back to white on black. Unselected rows only have their
                    ' text color reset, since the highlight loops already gave them a white
                    ' background.
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            Try

                Dim ds As New DataSet
                ' entryno comes from the current row's fifth cell through Val, so a blank cell
                ' gives 0. If no entry matches, Rows(0) throws and the message box reports it.
                Dim sql As String = "select entryno,entrydate,accountname,mobileno,address1,invno,vanno,transportname,mode,person,totalamt,totaldisamt,totaltaxamt,totalnetamt from purgreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "purgreenveg")
                ' Header fields are copied by position in the select list, from entryno at 0 to
                ' totalnetamt at 13. Reordering the columns means changing these indexes too. A
                ' DBNull value throws here, and the fields after it are left as they were.
                purchasevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                purchasevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
                purchasevegetable.txtname.Text = ds.Tables(0).Rows(0)(2)
                purchasevegetable.txtmobno.Text = ds.Tables(0).Rows(0)(3)
                purchasevegetable.txtaddress1.Text = ds.Tables(0).Rows(0)(4)
                purchasevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0)(5)
                purchasevegetable.txtvanno.Text = ds.Tables(0).Rows(0)(6)
                ' Only the Enter path copies vanno into txtvannoedit as well as txtvanno.
                purchasevegetable.txtvannoedit.Text = ds.Tables(0).Rows(0)(6)

                purchasevegetable.txttransportname.Text = ds.Tables(0).Rows(0)(7)
                purchasevegetable.ComboBox1.Text = ds.Tables(0).Rows(0)(8)
                purchasevegetable.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
                purchasevegetable.txtamt.Text = ds.Tables(0).Rows(0)(10)
                purchasevegetable.txtdis.Text = ds.Tables(0).Rows(0)(11)
                purchasevegetable.txttax.Text = ds.Tables(0).Rows(0)(12)
                purchasevegetable.txtnetamt.Text = ds.Tables(0).Rows(0)(13)

                ' Clears item rows from any previously opened entry so lines are not appended to
                ' them.
                purchasevegetable.DataGridView1.Rows.Clear()

                ' The constant 0 in the seventh position pads each item row to line up with the
                ' fourteen columns purchasevegetable's grid receives below.
                cmd = New OleDbCommand("select productname,batchno,purrate,qty,weight,amount,0,disper,gstper,itemdisamt,onamt,taxamt,netrate,netamt from purchasegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    purchasevegetable.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
                End While
                reader.Close()
                ' Making purchasevegetable an owned form keeps it in front of this form and closes
                ' it when this form closes.
                Me.AddOwnedForm(purchasevegetable)
                purchasevegetable.Show()
                ' In the Enter path Button5 is hidden and CheckBox1 is ticked after Show. That way
                ' the target form's own load logic runs before these changes.
                purchasevegetable.Button5.Hide()
                purchasevegetable.CheckBox1.Checked = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Loads the entry just like Enter. It then hides Button1 instead of Button5 and shows
        ' btndel.
        If e.KeyCode = Keys.Delete Then
            Try

                Dim ds As New DataSet
                Dim sql As String = "select entryno,entrydate,accountname,mobileno,address1,invno,vanno,transportname,mode,person,totalamt,totaldisamt,totaltaxamt,totalnetamt from purgreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "purgreenveg")
                purchasevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
                purchasevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
                purchasevegetable.txtname.Text = ds.Tables(0).Rows(0)(2)
                purchasevegetable.txtmobno.Text = ds.Tables(0).Rows(0)(3)
                purchasevegetable.txtaddress1.Text = ds.Tables(0).Rows(0)(4)
                purchasevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0)(5)
                purchasevegetable.txtvanno.Text = ds.Tables(0).Rows(0)(6)
                purchasevegetable.txttransportname.Text = ds.Tables(0).Rows(0)(7)
                purchasevegetable.ComboBox1.Text = ds.Tables(0).Rows(0)(8)
                purchasevegetable.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
                purchasevegetable.txtamt.Text = ds.Tables(0).Rows(0)(10)
                purchasevegetable.txtdis.Text = ds.Tables(0).Rows(0)(11)
                purchasevegetable.txttax.Text = ds.Tables(0).Rows(0)(12)
                purchasevegetable.txtnetamt.Text = ds.Tables(0).Rows(0)(13)

                purchasevegetable.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select productname,batchno,purrate,qty,weight,amount,0,disper,gstper,itemdisamt,onamt,taxamt,netrate,netamt from purchasegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    purchasevegetable.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
                End While
                reader.Close()
                Me.AddOwnedForm(purchasevegetable)
                purchasevegetable.Show()
                purchasevegetable.Button1.Hide()
                purchasevegetable.CheckBox1.Checked = True
                purchasevegetable.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves to the end date and Escape goes back to the invoice box, continuing the keyboard
    ''' chain.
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
    ''' Enter focuses Button2 so the next key press runs the range search. Escape jumps to the grid.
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
    ''' Exports the grid through Excel automation. Row 1 holds headers and data starts at row 2,
    ''' since sheet cells are 1-based. With 3 rows and 5 unmarked columns, headers fill A1:E1 and
    ''' data fills A2:E4.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim objApp As New Microsoft.Office.Interop.Excel.Application
        Dim objBook As Microsoft.Office.Interop.Excel.Workbook
        objBook = objApp.Workbooks.Add
        Dim objSheet As Microsoft.Office.Interop.Excel._Worksheet

        Try
            objSheet = objBook.ActiveSheet
            objSheet.Name = "ExportedFromDatGrid"

            Dim RowCount As Integer = 1
            Dim colCount As Integer = 1
            Dim colwcheck As Integer = 0

            ' If any cell in the first grid row has an orange Style.BackColor, only orange-marked
            ' columns are exported. Otherwise every column is. The check reads each cell's own
            ' Style, not the row's DefaultCellStyle, so the gray selection highlight does not
            ' count. An empty grid makes Rows(0) throw, and the catch shows the message.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    colwcheck = 1
                End If
            Next
            ' Header pass. colCount advances only when a column is written, so exported columns
            ' pack to the left with no gaps.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If RowCount = 1 Then objSheet.Cells(RowCount, colCount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    colCount = colCount + 1
                End If
                If colwcheck = 0 Then
                    If RowCount = 1 Then objSheet.Cells(RowCount, colCount) = DataGridView1registrationrpt.Columns(i).HeaderText
                    colCount = colCount + 1
                End If
            Next
            colCount = 1
            RowCount = RowCount + 1
            ' Data pass with the same column choice as the headers. colCount resets for each grid
            ' row and RowCount moves down one sheet row.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            objSheet.Cells(RowCount, colCount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            colCount = colCount + 1
                        Else : objSheet.Cells(RowCount, colCount) = "0.00"
                            colCount = colCount + 1
                        End If

                    End If
                    If colwcheck = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            objSheet.Cells(RowCount, colCount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            colCount = colCount + 1
                        Else : objSheet.Cells(RowCount, colCount) = "0.00"
                            colCount = colCount + 1
                        End If
                    End If
                Next
                colCount = 1
                RowCount = RowCount + 1
            Next

            ' Turning alerts off lets SaveAs replace an existing PUR_REPORT.xlsx on the desktop
            ' without Excel asking first.
            objApp.DisplayAlerts = False
            objBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PUR REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit whether or not the export worked, so no Excel process is left running
            ' behind the form.
            objApp.Quit()
            objBook = Nothing
            objApp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form. Any owned purchasevegetable form closes with it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repaints the highlight after arrow or paging keys move the selection, since CellClick covers
    ''' only mouse clicks.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the current row's entry the same way as the grid's Delete key. It also hides Button5,
    ''' so btndel is shown while Button1 stays visible.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try

            Dim ds As New DataSet
            ' The current row's fifth cell again supplies entryno through Val. With no current
            ' row, CurrentRow is Nothing and the exception goes to the message box.
            Dim sql As String = "select entryno,entrydate,accountname,mobileno,address1,invno,vanno,transportname,mode,person,totalamt,totaldisamt,totaltaxamt,totalnetamt from purgreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDbDataAdapter(sql, cnt)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "purgreenveg")
            purchasevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0)(0)
            purchasevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
            purchasevegetable.txtname.Text = ds.Tables(0).Rows(0)(2)
            purchasevegetable.txtmobno.Text = ds.Tables(0).Rows(0)(3)
            purchasevegetable.txtaddress1.Text = ds.Tables(0).Rows(0)(4)
            purchasevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0)(5)
            purchasevegetable.txtvanno.Text = ds.Tables(0).Rows(0)(6)
            purchasevegetable.txttransportname.Text = ds.Tables(0).Rows(0)(7)
            purchasevegetable.ComboBox1.Text = ds.Tables(0).Rows(0)(8)
            purchasevegetable.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
            purchasevegetable.txtamt.Text = ds.Tables(0).Rows(0)(10)
            purchasevegetable.txtdis.Text = ds.Tables(0).Rows(0)(11)
            purchasevegetable.txttax.Text = ds.Tables(0).Rows(0)(12)
            purchasevegetable.txtnetamt.Text = ds.Tables(0).Rows(0)(13)

            purchasevegetable.DataGridView1.Rows.Clear()
            ' Item lines come from purchasegreenveg for the same entryno. The constant 0 pads them
            ' to the target grid's fourteen columns.
            cmd = New OleDbCommand("select productname,batchno,purrate,qty,weight,amount,0,disper,gstper,itemdisamt,onamt,taxamt,netrate,netamt from purchasegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                purchasevegetable.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
            End While
            reader.Close()
            Me.AddOwnedForm(purchasevegetable)
            purchasevegetable.Show()
            purchasevegetable.Button5.Hide()
            purchasevegetable.CheckBox1.Checked = True
            purchasevegetable.btndel.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
