' Runs the form's customer search, loads daily or filtered lists of sale and credit-note entries
' into DataGridView1registrationrpt, and exports DataGridView1 to Excel. Every query goes through
' the shared cmd, reader and cnt objects rather than locals. Each loader therefore closes the
' reader after its loop before another query reuses it. The loaders clear the report grid, add one
' row per record and keep a running net total in txtnetamt. Other buttons open companion forms as
' owned windows so they stay tied to this one.
Imports System.Data.OleDb
Partial Public Class pointofcreditnoteupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses below can bind their
    ''' events.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Each keystroke reruns the search. The grid is cleared first, so results never pile up across
    ''' keystrokes.
    ''' </summary>
    Private Sub txtsearchname_TextChanged(sender As Object, e As EventArgs) Handles txtsearchname.TextChanged
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            ' cmbsearchtype chooses which column the LIKE pattern is tested against. Any other
            ' value leaves the grid shown but empty.
            If cmbsearchtype.Text = "MOB" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where mobileno like ?", cnt)
                ' The typed text is wrapped in wildcards on both sides, so typing "98" matches any
                ' mobile number containing 98. An empty box matches every non-null value.
                cmd.Parameters.AddWithValue("@search", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' The literal 0 selected as the third column fills the grid's third cell, so
                    ' every result row has four cells.
                    Me.DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where accountname like ?", cnt)
                cmd.Parameters.AddWithValue("@search", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("@search", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    Private Sub DataGridView2accountname_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Writing the chosen account name into txtsearchname raises TextChanged again. The
            ' list then narrows to entries matching that full name before focus moves to Button7.
            txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells.Item(0).Value
            Button7.Select()
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' AddOwnedForm ties the credit-note window to this form before it is shown.
        AddOwnedForm(salewhosaleposcreditnote)
        salewhosaleposcreditnote.Show()
        Try
            txtnetamt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of the BETWEEN use the homepage date, so only that single day is listed,
            ' newest entry number first. Dates are written month-first inside # delimiters.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from creditnoteentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The two address columns are joined with " , " into one cell, so eight query
                ' columns become seven values plus the literal 0.
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                ' Val turns the total text back into a number before each add. For example,
                ' amounts 120.5 and 80 take the total from 0 to 120.5 and then to 200.5.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()
        Catch ex As Exception
            ' Closing the reader on failure lets the next query reuse the shared reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        GroupBox1.Show()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()
        Try
            txtnetamt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            ' This query has the same twelve-cell layout as the Button15 query. It puts entryno in
            ' both the second and fifth columns, then invmode and three literal zeros.
            cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' paymentdetailstotal runs after the Try block, so it is called even when loading fails.
        paymentdetailstotal()
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("https://www.youtube.com/watch?v=WZQgz8Y0g6Y")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs)
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        AddOwnedForm(stockreportretail)
        stockreportretail.Show()
        ' The header is renamed after Show. Index 6 is the seventh column of the stock report
        ' grid.
        stockreportretail.DataGridView1itemlist.Columns(6).HeaderText = "Qty-Box"
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown1(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            ' A temporary row holding the Label4 and Label6 texts is added so the totals are
            ' exported too. It also makes sure Rows(0) exists for the colour checks below.
            Dim totalsRow As Integer = DataGridView1.Rows.Add(Label4.Text, Label6.Text)
            Dim appExcel As New Microsoft.Office.Interop.Excel.Application()
            ' create a workbook with 1 sheet
            Dim bk As Microsoft.Office.Interop.Excel.Workbook = appExcel.Workbooks.Add
            Dim bs As Microsoft.Office.Interop.Excel.Worksheet = Nothing

            Try
                bs = bk.ActiveSheet
                bs.Name = "ExportedFromDatGrid"

                ' export header
                Dim rowIndex As Integer
                Dim colIndex As Integer
                rowIndex = 1
                colIndex = 1
                ' ck becomes 1 when any first-row cell is orange. Only orange-marked columns are
                ' then exported. When ck is 0, every column is exported.
                Dim ck As Integer = 0
                Dim h As Integer
                For h = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(h).Style.BackColor = Color.Orange Then
                        ck = 1
                    End If
                Next
                Dim m As Integer
                ' The two branches never both run for one column, because when ck is 0 no
                ' first-row cell is orange. For example, with orange in columns 1 and 3, sheet
                ' columns A and B receive those two headers.
                For m = 0 To DataGridView1.Columns.Count() - 1
                    If DataGridView1.Rows(0).Cells(m).Style.BackColor = Color.Orange Then
                        If rowIndex = 1 Then
                            bs.Cells(rowIndex, colIndex) = DataGridView1.Columns(m).HeaderText

                        End If
                        colIndex = colIndex + 1
                    End If

                    If ck = 0 Then
                        If rowIndex = 1 Then
                            bs.Cells(rowIndex, colIndex) = DataGridView1.Columns(m).HeaderText

                        End If
                        colIndex = colIndex + 1
                    End If
                Next

                colIndex = 1
                rowIndex = rowIndex + 1

                ' export Data
                Dim j As Integer
                For j = 0 To DataGridView1.Rows.Count() - 1
                    Dim i As Integer
                    For i = 0 To DataGridView1.Columns.Count() - 1
                        If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                            ' Under VB's late-bound comparison, Nothing, an empty string and a
                            ' numeric zero all count as equal to Nothing. Each of these is written
                            ' as 0.00.
                            If DataGridView1.Rows(j).Cells(i).Value <> Nothing Then

                                bs.Cells(rowIndex, colIndex) = DataGridView1.Rows(j).Cells(i).Value.ToString
                                colIndex = colIndex + 1
                            Else
                                bs.Cells(rowIndex, colIndex) = "0.00"
                                colIndex = colIndex + 1

                            End If
                        End If

                        If ck = 0 Then
                            If DataGridView1.Rows(j).Cells(i).Value <> Nothing Then
                                bs.Cells(rowIndex, colIndex) = DataGridView1.Rows(j).Cells(i).Value.ToString
                                colIndex = colIndex + 1
                            Else
                                bs.Cells(rowIndex, colIndex) = "0.00"
                                colIndex = colIndex + 1
                            End If
                        End If
                    Next
                    ' The column counter restarts for every grid row, while rowIndex moves down
                    ' one sheet row.
                    colIndex = 1
                    rowIndex = rowIndex + 1
                Next

                ' save the workbook
                bk.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\TOTAL REC_REPORT.xlsx")
                MessageBox.Show("Export Successfull-> Total Rec REPORT")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Finally quits Excel and removes the temporary totals row, whether the export
                ' succeeds or fails, so the grid returns to its prior contents.
                appExcel.Quit()
                DataGridView1.Rows.RemoveAt(totalsRow)
                bk = Nothing
                appExcel = Nothing
            End Try
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            txtnetamt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            ' The invmode filter is a positional ? parameter, filled from ComboBox1. The date
            ' range comes from the start and end pickers and includes both ends.
            cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from creditnoteentry where invmode=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@invmode", ComboBox1.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                ' Rounding the running total at each step keeps floating-point residue out of the
                ' box. For example, 0.1 plus 0.2 shows as 0.3 rather than 0.30000000000000004.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Rows with any selected cell among the first five are shown gray on white text. All other
        ' rows are reset to black on white, so colours from a previous load do not remain.
        For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(r).Cells(0).Selected = True _
            Or DataGridView1registrationrpt.Rows(r).Cells(1).Selected = True _
        Or DataGridView1registrationrpt.Rows(r).Cells(2).Selected = True _
        Or DataGridView1registrationrpt.Rows(r).Cells(3).Selected = True _
        Or DataGridView1registrationrpt.Rows(r).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(r).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

        ' Focus moves to the report grid so the user can continue with the keyboard.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button8_KeyDown(sender As Object, e As KeyEventArgs) Handles Button8.KeyDown

    End Sub

End Class
