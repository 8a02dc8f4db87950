' Lists journal entries one row per bill number, filters them by date range, bill number or entry
' type, and lets the user delete a bill, open it in journalreceipt, or export the grid to Excel.
' Load, Button2 with "ALL" and Button1 fill the grid in two passes: first one row per distinct
' billno, then a query per row that fills date, amounts, account and type from that bill's ascno 1
' line and adds the amounts into txtcramt and txtdramt. Any other entry type makes Button2 read
' incomeexp rows directly. The gridtable field records which of the two tables the rows came from,
' and the Delete key removes bills from that table. Enter and Escape walk focus along TextBox1,
' the two date pickers, ComboBox1 and Button2.
Imports System.Data.OleDb
Public Class journalupdate
    ' The table the grid rows were last read from, which Delete removes them from.
    Dim gridtable As String = "journalentry"

    ''' <summary>
    ''' The first pass lists bills dated on homepage.DATETIMEPIKER1today, but the second pass only
    ''' fills a row when the bill's ascno 1 line falls between DateTimePicker1start and
    ''' DateTimePicker1end. A bill outside that range keeps only its billno and the start picker's
    ''' text.
    ''' </summary>
    Private Sub saleupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Hide()
        Button1.Hide()
        TextBox1.Select()
        Try


            ' Val(0) writes "0", so the running sums below start from zero. Each step re-reads the
            ' box with Val, so adding 150 and then 250 leaves "400".
            txtcramt.Text = Val(0) : txtdramt.Text = Val(0)
            'SHOW DATA
            cmd = New OleDbCommand("select distinct billno from journalentry where dateentry between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()
                ' Cell 0 gets the start picker's text only as a filler. The second pass overwrites
                ' it with dateentry, and cell 1 holds the billno that the later queries and Delete
                ' read.
                DataGridView1registrationrpt.Rows.Add(DateTimePicker1start.Text, reader(0))
            End While
            reader.Close()
            '2 query
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDbCommand("select dateentry,cramt,dramt,accountname,entrytype from journalentry where billno=" & DataGridView1registrationrpt.Rows(i).Cells(1).Value & " and ascno=" & 1 & " and dateentry between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read()
                    DataGridView1registrationrpt.Rows(i).Cells(0).Value = reader(0)
                    DataGridView1registrationrpt.Rows(i).Cells(2).Value = reader(1)
                    DataGridView1registrationrpt.Rows(i).Cells(3).Value = reader(2)
                    DataGridView1registrationrpt.Rows(i).Cells(4).Value = reader(3)
                    DataGridView1registrationrpt.Rows(i).Cells(5).Value = reader(4)
                    txtcramt.Text = Val(txtcramt.Text) + reader(1)
                    txtdramt.Text = Val(txtdramt.Text) + reader(2)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' A failure in the middle of a read leaves the shared reader open. It is closed here
            ' so that the next query on cnt can open its own reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Escape closes the form. With an empty box, Enter moves on to the date range. With a bill
        ' number typed, Enter reveals Button1 and focuses it to run the search.
        If e.KeyCode = Keys.Escape Then Me.Close()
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' gridtable is set before any query runs, so Delete targets this table even if the load
        ' below fails. "ALL" maps to journalentry and every other type maps to incomeexp.
        gridtable = If(ComboBox1.Text = "ALL", "journalentry", "incomeexp")
        If ComboBox1.Text = "ALL" Then
            Try


                txtcramt.Text = Val(0) : txtdramt.Text = Val(0)
                ' The grid and both totals are cleared before the refill, so repeated searches
                ' replace rows instead of stacking them.
                DataGridView1registrationrpt.Rows.Clear()
                'SHOW DATA
                cmd = New OleDbCommand("select distinct billno from journalentry where dateentry between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read()
                    DataGridView1registrationrpt.Rows.Add(DateTimePicker1start.Text, reader(0))
                End While
                reader.Close()
                '2 query
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    cmd = New OleDbCommand("select dateentry,cramt,dramt,accountname,entrytype from journalentry where billno=" & DataGridView1registrationrpt.Rows(i).Cells(1).Value & " and ascno=" & 1 & " and dateentry between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        DataGridView1registrationrpt.Rows(i).Cells(0).Value = reader(0)
                        DataGridView1registrationrpt.Rows(i).Cells(2).Value = reader(1)
                        DataGridView1registrationrpt.Rows(i).Cells(3).Value = reader(2)
                        DataGridView1registrationrpt.Rows(i).Cells(4).Value = reader(3)
                        DataGridView1registrationrpt.Rows(i).Cells(5).Value = reader(4)
                        txtcramt.Text = Val(txtcramt.Text) + reader(1)
                        txtdramt.Text = Val(txtdramt.Text) + reader(2)
                    End While
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txtcramt.Text = Val(0) : txtdramt.Text = Val(0)
                DataGridView1registrationrpt.Rows.Clear()
                'SHOW DATA
                cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,accountname,entrytype from incomeexp where entrytype=? and dateentry between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by billno asc", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read()
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    txtcramt.Text = Val(txtcramt.Text) + reader(2)
                    txtdramt.Text = Val(txtdramt.Text) + reader(3)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The "ALL" branch's Catch does not close the reader, so a failure there is cleaned up
        ' here before the rows are styled.
        If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        ' Every row is reset to white with gray text after a reload. This drops any highlight left
        ' by CellClick or KeyUp on the old rows.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Gray
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A bill-number search always reads journalentry, so gridtable is reset for Delete.
        gridtable = "journalentry"
            Try
                txtcramt.Text = Val(0) : txtdramt.Text = Val(0)
                DataGridView1registrationrpt.Rows.Clear()
                'SHOW DATA
                cmd = New OleDbCommand("select distinct billno from journalentry where billno=?", cnt)
                ' Val keeps the leading number of the text, so "12ab" searches bill 12 and
                ' non-numeric text searches bill 0. Because the filter is an exact billno, the
                ' query yields at most one row.
                cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
                reader = cmd.ExecuteReader
                While reader.Read()
                    DataGridView1registrationrpt.Rows.Add(DateTimePicker1start.Text, reader(0))
                End While
                reader.Close()
                '2 query
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' The date range still applies here, so a matching bill whose ascno 1 line
                    ' lies outside the pickers shows only its billno.
                    cmd = New OleDbCommand("select dateentry,cramt,dramt,accountname,entrytype from journalentry where billno=" & DataGridView1registrationrpt.Rows(i).Cells(1).Value & " and ascno=" & 1 & " and dateentry between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        DataGridView1registrationrpt.Rows(i).Cells(0).Value = reader(0)
                        DataGridView1registrationrpt.Rows(i).Cells(2).Value = reader(1)
                        DataGridView1registrationrpt.Rows(i).Cells(3).Value = reader(2)
                        DataGridView1registrationrpt.Rows(i).Cells(4).Value = reader(3)
                        DataGridView1registrationrpt.Rows(i).Cells(5).Value = reader(4)
                        txtcramt.Text = Val(txtcramt.Text) + reader(1)
                        txtdramt.Text = Val(txtdramt.Text) + reader(2)
                    End While
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        
        If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Every row is scanned. Any row with a selected cell in columns 0 to 5 is painted gray on
    ''' white, and all others go back to white on black. Cells(5) requires the grid to have at least
    ''' six columns.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Or DataGridView1registrationrpt.Rows(i).Cells(5).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Delete is tested first and on its own. F3, Escape and Enter are handled by the separate
        ' chain below, so a Delete press never reaches them.
        If e.KeyCode = Keys.Delete Then
            ' Totals are reduced by the row's Cr and Dr cells before the delete and before the row
            ' is removed, because after Remove the CurrentRow points at another row. Val of an
            ' empty cell gives 0. The delete has no ascno filter, so every line with this billno in
            ' the table the grid was read from goes, not only the line shown.
            If DataGridView1registrationrpt.CurrentRow IsNot Nothing AndAlso Not DataGridView1registrationrpt.CurrentRow.IsNewRow AndAlso DataGridView1registrationrpt.CurrentRow.Cells(1).Value IsNot Nothing AndAlso MsgBox("DO YOU WANT TO DELETE ENTRY NO : " & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                txtcramt.Text = Val(txtcramt.Text) - Val(DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                txtdramt.Text = Val(txtdramt.Text) - Val(DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
                ' The bill number is inlined unquoted, as in the loading queries, and gridtable
                ' picks journalentry or incomeexp according to the last load.
                cmd = New OleDbCommand("delete from " & gridtable & " where billno=" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & "", cnt)
                cmd.ExecuteNonQuery()
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            End If
        End If
        ' F3 shows the hidden type filter preset to "ALL" and focuses it. ComboBox1_GotFocus then
        ' drops the list open.
        If e.KeyCode = Keys.F3 Then
            ComboBox1.Show()
            ComboBox1.Text = "ALL"
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            Try


                ' journalreceipt is made an owned form and shown, then all its amount boxes are
                ' set to 0 and its remarks cleared before the bill is loaded. Button1 is hidden
                ' and Button2 and Button3 are shown.
                AddOwnedForm(journalreceipt)
                journalreceipt.Show()
                journalreceipt.txtcramt1.Text = Val(0)
                journalreceipt.txtcramt2.Text = Val(0)
                journalreceipt.txtdramt1.Text = Val(0)
                journalreceipt.txtdramt2.Text = Val(0)
                journalreceipt.txtcramt3.Text = Val(0)
                journalreceipt.txtdramt3.Text = Val(0)
                journalreceipt.txtdramttotal.Text = Val(0)
                journalreceipt.txtcramttotal.Text = Val(0)
                journalreceipt.TextBox1.Text = " "
                journalreceipt.txtremarks.Text = ""
                journalreceipt.Button1.Hide()
                journalreceipt.Button2.Show()
                journalreceipt.Button3.Show()
                ' Enter always reads journalentry, whatever gridtable holds. The header fields are
                ' taken by column position from the first returned line, so the table's column
                ' order matters. If the bill has no lines, Rows(0) throws and the Catch shows the
                ' message.
                Dim ds As DataSet = New DataSet
                Dim selectquery As String = "select * from journalentry where billno=" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ""
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(selectquery, cnt)
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(ds, "journalentry")
                journalreceipt.cmbentryno.Text = ds.Tables(0).Rows(0).Item(0)
                journalreceipt.DateTimePicker1depa.Text = ds.Tables(0).Rows(0).Item(1)
                journalreceipt.cmbaccount1.Text = ds.Tables(0).Rows(0).Item(2)
                journalreceipt.txtremarks.Text = ds.Tables(0).Rows(0).Item(3)
                journalreceipt.txtcramttotal.Text = ds.Tables(0).Rows(0).Item(4)
                journalreceipt.txtdramttotal.Text = ds.Tables(0).Rows(0).Item(5)
                journalreceipt.cmbentrytype.Text = ds.Tables(0).Rows(0).Item(12)
                journalreceipt.TextBox1.Text = ds.Tables(0).Rows(0).Item(8)
                journalreceipt.DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(9)
                journalreceipt.cmbpersonname.Text = ds.Tables(0).Rows(0).Item(10)
                ' Lines ascno 1, 2 and 3 fill the three account slots. A missing line leaves its
                ' amount boxes at the 0 set above. The Cr/Dr label is "Cr" when dramt is 0 and
                ' "Dr" otherwise: cramt 500 with dramt 0 shows "Cr", and cramt 0 with dramt 300
                ' shows "Dr".
                cmd = New OleDbCommand("select accountname,cramt,dramt from journalentry where billno=" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " and ascno=" & 1 & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read()
                    ' This replaces the account name set from Item(2) above whenever an ascno 1
                    ' line exists.
                    journalreceipt.cmbaccount1.Text = reader(0)
                    journalreceipt.txtcramt1.Text = reader(1)
                    journalreceipt.txtdramt1.Text = reader(2)
                    If journalreceipt.txtdramt1.Text = 0 Then
                        journalreceipt.txtcr1.Text = "Cr"
                    Else
                        journalreceipt.txtcr1.Text = "Dr"
                    End If
                End While
                reader.Close()
                ' Each query reuses cmd and reader, and each reader is closed before the next
                ' ExecuteReader, so only one reader is open on cnt at a time.
                cmd = New OleDbCommand("select accountname,cramt,dramt from journalentry where billno=" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " and ascno=" & 2 & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read()
                    journalreceipt.cmbaccount2.Text = reader(0)
                    journalreceipt.txtcramt2.Text = reader(1)
                    journalreceipt.txtdramt2.Text = reader(2)
                    If journalreceipt.txtdramt2.Text = 0 Then
                        journalreceipt.txtdr2.Text = "Cr"
                    Else
                        journalreceipt.txtdr2.Text = "Dr"
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select accountname,cramt,dramt from journalentry where billno=" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " and ascno=" & 3 & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read()
                    journalreceipt.cmbaccount3.Text = reader(0)
                    journalreceipt.txtcramt3.Text = reader(1)
                    journalreceipt.txtdramt3.Text = reader(2)
                    If journalreceipt.txtdramt3.Text = 0 Then
                        journalreceipt.txtdccr3.Text = "Cr"
                    Else
                        journalreceipt.txtdccr3.Text = "Dr"
                    End If
                End While
                reader.Close()
                journalreceipt.Label6.Text = "JOURNAL"
                ' The label and txtregbillno are filled last. A failure in any earlier query skips
                ' them and leaves the form partly loaded.
                journalreceipt.txtregbillno.Text = ds.Tables(0).Rows(0).Item(11)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves on to the end date and Escape goes back to the bill-number box.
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
        ' Enter moves to Button2 so the chosen range can be loaded, and Escape goes back to the
        ' start date.
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DateTimePicker1start.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' A new Excel instance gets one workbook whose active sheet receives a header row and then one
    ''' row per grid row. It is saved as PAYMENT_REPORT.xlsx on the user's desktop.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Creation of object references for the Excel application and the Workbook.
        Dim app As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add
        Dim ws As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            ws = wb.ActiveSheet
            ws.Name = "ExportedFromDatGrid"
            Dim iRow As Integer = 1
            Dim iCol As Integer = 1
            ' ik becomes 1 if any cell in the first grid row has an orange style back color. In
            ' that case only the orange columns are exported, otherwise every column is. Reading
            ' Rows(0) means an empty grid throws and the Catch reports it.
            Dim ik As Integer = 0
            'STEP 2: (START COPING DATA FROM GRIDE TO XCELE) 
            'START COPY COLUMN HEADER
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' Only the first row's cell colors decide the columns. For example, orange cells
                ' in columns 2 and 3 set ik to 1, and those two headers land in A1 and B1.
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                   
                    ik = 1
                End If

            Next
            ' Each header step advances iCol only for a written column, so the exported columns
            ' are packed to the left with no gaps.
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If iRow = 1 Then ws.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(j).HeaderText
                    iCol = iCol + 1

                End If
                If ik = 0 Then
                    If iRow = 1 Then ws.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(j).HeaderText

                    iCol = iCol + 1
                End If
            Next
            'END HERE....
            iCol = 1
            iRow = iRow + 1
            'START COPY ROW DATA
            'here we r using two for loop (first for ROW and second for column)
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                ' Column choice again follows the first row's colors and ik, so every exported row
                ' lines up with the header row written above.
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as "0.00" and other values as their ToString
                        ' text, so every sheet cell receives a string.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                           
                            iCol = iCol + 1
                        Else
                            ws.Cells(iRow, iCol) = "0.00"
                            
                            iCol = iCol + 1
                        End If
                    End If
                    If ik = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()

                            iCol = iCol + 1
                        Else
                            ws.Cells(iRow, iCol) = "0.00"

                            iCol = iCol + 1
                        End If
                    End If
                Next

                ' The column counter returns to 1 and the row counter moves down, so each grid row
                ' fills one sheet row starting at column A.
                iCol = 1
                iRow = iRow + 1
            Next
            ' The Desktop special folder supplies the path, and the fixed file name means each
            ' export targets the same file.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\PAYMENT_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PAYMENT REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit in Finally, so the instance is closed whether the save succeeded or
            ' failed.
            app.Quit()
            wb = Nothing
            app = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This repeats the CellClick highlighting so that moving the selection with the keyboard
    ''' repaints the rows the same way a click does.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Or DataGridView1registrationrpt.Rows(i).Cells(5).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ' The list opens as soon as the filter gets focus, including right after F3.
        ComboBox1.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' Enter passes focus to the start date, so the user goes on to the end date and then
        ' Button2, which applies the chosen type.
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1start.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
