' Searches sales-entry records in the saleentrywho table over the shared OleDb connection and
' shows them in this form's grids. Typing in the search box reruns an account lookup. The buttons
' reload the invoice grid and keep a running net-amount total in txtnetamt. F3 on DataGridView1
' exports that grid to an Excel workbook. Every query handler reuses the form-level cmd and reader
' fields, so one reader must be closed before the next handler runs a query. After the
' payment-style reloads, paymentdetailstotal and invmodeamtshow run once the grid is filled, so
' they see the new rows.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Partial Public Class salepointofsaleupdatejms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start of the inclusive date range for Button15_Click; the end comes from DateTimePicker1end.
    ''' </summary>
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is passed as the invmode parameter in Button15_Click, so only entries whose mode
    ''' matches it exactly are listed.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Rebuilds the account list on every keystroke. cmbsearchtype picks which column is matched,
    ''' and the typed text is wrapped in % so any substring matches: typing 98 in MOB mode lists
    ''' every mobileno that contains 98. If the search type is none of the three values, the grid is
    ''' left cleared and empty.
    ''' </summary>
    Private Sub txtsearchname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchname.TextChanged
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then
                ' DISTINCT removes repeated account rows, and the literal 0 fills the grid's third
                ' column.
                cmd = New OleDb.OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where mobileno like ?", cnt)
                ' OleDb parameters are bound by position, so the single ? takes this one value.
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDb.OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where accountname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                cmd = New OleDb.OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter copies the selected account name into the search box. That raises TextChanged again,
    ''' which reruns the search using the full name. Focus then moves to Button7.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            Button7.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Opens salewhosaleposjms as a form owned by this one, then reloads the invoice grid. Both
    ''' ends of the BETWEEN use the homepage date, so only that single day is listed, newest entryno
    ''' first.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AddOwnedForm(salewhosaleposjms)
        salewhosaleposjms.Show()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The # delimiters mark date literals in the Jet/ACE SQL dialect, and the
            ' month-day-year format is how the date is written into them.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                ' Running total: Val reads the current text and adds this row's netamt. For
                ' example 0 becomes 120.5, and a next row of 80 makes it 200.5.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the reader if an exception left it open, so the next query on the shared
            ' connection can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Switches to the payment view by showing GroupBox1 and hiding the account list and Button1.
    ''' It then loads today's entries with their payment-mode and received-amount columns.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GroupBox1.Show()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' entryno is selected twice, so grid columns 1 and 4 both show it.
            cmd = New OleDb.OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' address1 and address2 are joined with " , " into one cell, which gives 12 cells
                ' for the grid's columns.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs even when the query fails, so the payment totals reflect whatever rows reached the
        ' grid.
        paymentdetailstotal()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a web address hands it to the system's default handler.
        Process.Start("https://www.youtube.com/watch?v=WZQgz8Y0g6Y")

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' AddOwnedForm keeps the opened form in front of this one and minimizes and closes it with
        ' this form.
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.AddOwnedForm(stockreportretail)
        stockreportretail.Show()
        ' Relabels the seventh column (index 6) after the stock report is shown.
        stockreportretail.DataGridView1itemlist.Columns(6).HeaderText = "Qty-Box"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 first appends a row holding Label4 and Label6 text, then exports the whole grid. The
    ''' workbook is saved to the Desktop under a fixed name, replacing the file name on each export.
    ''' </summary>
    Private Sub DataGridView1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F3 Then
            DataGridView1.Rows.Add(Label4.Text, Label6.Text)
            'Creat A new Instance 
            Dim xlApp As New Microsoft.Office.Interop.Excel.ApplicationClass
            ' Add Wrk Book 
            Dim xlWorkBk As Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)
            Dim xlWorkSht As Excel._Worksheet = Nothing
            Try
                xlWorkSht = xlWorkBk.ActiveSheet
                xlWorkSht.Name = "ExportedFromDatGrid"

                ' h is the 1-based Excel row and i the 1-based Excel column. Both advance
                ' separately from the grid indexes, so skipped columns leave no gaps.
                Dim h As Integer = 1
                Dim i As Integer = 1
                Dim countcolor As Integer = 0

                ''To copy Column Head to Excel Sheet
                For j As Integer = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        countcolor = 1
                    End If

                Next

                ' The two branches never both run for one column, because countcolor is 1 whenever
                ' any first-row cell is orange. For example, if columns 1 and 3 of row 0 are
                ' orange, their headers land in A1 and B1.
                For j As Integer = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If h = 1 Then
                            ' copy the DataGridView Column name to Work sheet
                            xlWorkSht.Cells(h, i) = DataGridView1.Columns(j).HeaderText
                        End If
                        i = i + 1
                    End If
                    If countcolor = 0 Then
                        If h = 1 Then
                            ' copy the DataGridView Column name to Work sheet
                            xlWorkSht.Cells(h, i) = DataGridView1.Columns(j).HeaderText
                        End If
                        i = i + 1
                    End If

                Next

                '''Loop for Copying the  Datagridview rows
                i = 1
                ' Data rows start on Excel row 2, under the headers.
                h = h + 1
                For k As Integer = 0 To DataGridView1.Rows.Count - 1
                    For l As Integer = 0 To DataGridView1.Columns.Count - 1

                        ' Column selection is read from row 0 for every row, so the orange marks
                        ' on the first row decide the columns for all rows.
                        If DataGridView1.Rows(0).Cells(l).Style.BackColor = Color.Orange Then

                            ' Empty cells are written as 0.00, so exported numeric columns have no
                            ' blanks.
                            If DataGridView1.Rows(k).Cells(l).Value <> Nothing Then
                                xlWorkSht.Cells(h, i) = DataGridView1.Rows(k).Cells(l).Value.ToString
                                i = i + 1
                            Else
                                xlWorkSht.Cells(h, i) = "0.00"
                                i = i + 1
                            End If

                        End If

                        If countcolor = 0 Then
                            If DataGridView1.Rows(k).Cells(l).Value <> Nothing Then
                                xlWorkSht.Cells(h, i) = DataGridView1.Rows(k).Cells(l).Value.ToString
                                i = i + 1
                            Else
                                xlWorkSht.Cells(h, i) = "0.00"
                                i = i + 1
                            End If
                        End If
                    Next
                    'Resetting the counter

                    i = 1
                    h = h + 1
                Next
                'Save Work book 
                xlWorkBk.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" & "TOTAL REC_REPORT" & ".xlsx")
                MessageBox.Show("Export Successfull-> Total Rec REPORT")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Quits the Excel process whether or not the save succeeded.
                xlApp.Quit()
                xlWorkBk = Nothing
                xlApp = Nothing
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Lists entries whose invmode equals ComboBox1.Text within the inclusive start-to-end date
    ''' range, newest first.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invmode=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                ' Rounds the total at each step to two decimals: 10.333 plus 5.111 gives 15.44.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        Dim i As Integer
        ' Repaints rows: a row with any of its first five cells selected becomes gray on white
        ' text, and every other row is reset to black on white.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        ' The totals helpers run after the grid and colours are final. Focus then returns to the
        ' grid for keyboard use.
        paymentdetailstotal()
        invmodeamtshow()
        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub Button8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button8.KeyDown

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.AddOwnedForm(accountworkprintsetup)
        accountworkprintsetup.Show()

    End Sub

End Class
