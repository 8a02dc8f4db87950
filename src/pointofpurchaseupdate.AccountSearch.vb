' Looks up purchase entries in the purchaseentry table and lists them on this form. A type-ahead
' search fills the account grid by mobile number, name or address, and pressing Enter copies the
' chosen value back into the search box. Report buttons fill the registration grid for today, for
' a start–end date range, or for that range filtered by invoice mode, adding net amounts into
' txtnetamt as rows are read. The handlers share one command, reader and connection, so each
' closes the reader before another query runs. F3 on DataGridView1 exports that grid to an Excel
' workbook on the desktop.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class pointofpurchaseupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives focus after Enter picks a search result, so the user can go straight on from the
    ''' chosen value.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is the invmode value that Button15 filters on.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Re-runs the lookup on every keystroke. The search type picks which column is matched, and
    ''' the typed text is wrapped in % wildcards, so typing 98 matches any mobile number containing
    ''' 98. If the search type is none of MOB, NAME or ADDRESS, the grid is only cleared.
    ''' </summary>
    Private Sub txtsearchname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchname.TextChanged
        DataGridView2accountname.Show()
        Try
            ' Clearing first keeps results from the previous keystroke from piling up under the
            ' new ones.
            DataGridView2accountname.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then
                ' The third selected column is the literal 0, so the grid's third cell is always 0
                ' for lookup rows.
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from purchaseentry where mobileno like ?", cnt)
                ' OleDb parameters bind by position, so the "?" name has no effect and this one
                ' value fills the single placeholder.
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                End While
                reader.Close()
            End If
            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from purchaseentry where accountname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                End While
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from purchaseentry where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' The message is shown, and the grid keeps any rows added before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter reads the current row's cell matching the search type: column 3 for mobile, 0 for
    ''' name, 1 for address, following the column order of the lookup queries. A current row must
    ''' exist.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsearchtype.Text = "MOB" Then txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(3).Value
            If cmbsearchtype.Text = "NAME" Then txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            If cmbsearchtype.Text = "ADDRESS" Then txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
            Button7.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Opens purwhosalepos in NEW mode, then reloads the report grid with today's entries only.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AddOwnedForm(purwhosalepos)
        purwhosalepos.Show()
        purwhosalepos.lblupdate.Text = "NEW"

        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The same homepage picker date is used for both ends of BETWEEN, so only that day's
            ' rows return, newest entry number first. Dates go into the SQL as #MM-dd-yyyy#
            ' literals.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from purchaseentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' address1 and address2 are joined into one cell with " , " between them.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                ' Running total: Val reads the current text and netamt is added, so rows of 150
                ' and 249.5 leave 399.5. Unlike the other report buttons, this total is not
                ' rounded.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the report group and hides the lookup grid. It then loads every entry between the two
    ''' pickers, including invmode and three zero placeholder columns, and refreshes the payment
    ''' totals.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GroupBox1.Show()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()

        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                ' Rounding to 2 places at each step keeps the text at values like 399.5 rather
                ' than a long floating-point tail.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the shared reader is never left open for the
            ' next query.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        ' Called after the reader is closed, so it runs even when the query failed.
        paymentdetailstotal()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.youtube.com/watch?v=WZQgz8Y0g6Y")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        AddOwnedForm(stockreportretail)
        stockreportretail.Show()
        ' The column 6 header is renamed after Show, once the report's grid exists.
        stockreportretail.DataGridView1itemlist.Columns(6).HeaderText = "Qty-Box"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Appends a summary row holding Label4 and Label6 text in its first two cells. Its
            ' index is kept so the Finally block removes it after the export, leaving the grid as
            ' before.
            Dim summaryRow As Integer = DataGridView1.Rows.Add(Label4.Text, Label6.Text)
            'Export to excel
            Dim oXL As Microsoft.Office.Interop.Excel.Application
            Dim oWB As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet

            oXL = New Microsoft.Office.Interop.Excel.Application
            oWB = oXL.Workbooks.Add

            Try
                oSheet = oWB.ActiveSheet
                oSheet.Name = "ExportedFromDatGrid"

                Dim ii As Integer
                Dim aa As Integer
                Dim j As Integer
                Dim jj As Integer


                'stored header names into excel sheets
                j = 1
                ii = 1
                aa = 0

                ' aa becomes 1 if any cell in row 0 is orange. In that case only orange-marked
                ' columns are exported; otherwise every column is. Row 0's colours decide the
                ' selection for all rows.
                For jj = 0 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Rows(0).Cells(jj).Style.BackColor = Color.Orange Then aa = 1
                Next
                For i As Integer = 0 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        ' Headers go in sheet row 1, and j counts output columns from 1 because
                        ' Excel cells are 1-based. For example, if only columns 0 and 2 are
                        ' orange, their headers land in A1 and B1.
                        If ii = 1 Then oSheet.Cells(ii, j) = DataGridView1.Columns(i).HeaderText
                        j = j + 1
                    End If
                    If aa = 0 Then
                        If ii = 1 Then oSheet.Cells(ii, j) = DataGridView1.Columns(i).HeaderText
                        j = j + 1
                    End If

                Next
                j = 1
                ii = ii + 1

                'store datagrid values into the excel sheets
                For jj = 0 To DataGridView1.Rows.Count - 1

                    For ic As Integer = 0 To DataGridView1.Columns.Count - 1
                        If DataGridView1.Rows(0).Cells(ic).Style.BackColor = Color.Orange Then

                            ' Empty cells are written as "0.00" so numeric columns have no gaps.
                            If DataGridView1.Rows(jj).Cells(ic).Value <> Nothing Then
                                oSheet.Cells(ii, j) = DataGridView1.Rows(jj).Cells(ic).Value.ToString
                                j = j + 1
                            Else
                                oSheet.Cells(ii, j) = "0.00"
                                j = j + 1
                            End If
                        End If
                        If aa = 0 Then
                            If DataGridView1.Rows(jj).Cells(ic).Value <> Nothing Then
                                oSheet.Cells(ii, j) = DataGridView1.Rows(jj).Cells(ic).Value.ToString
                                j = j + 1
                            Else
                                oSheet.Cells(ii, j) = "0.00"
                                j = j + 1
                            End If
                        End If
                    Next
                    j = 1
                    ' Each grid row takes the next sheet row, starting at 2 below the headers, and
                    ' j restarts at column 1.
                    ii = ii + 1
                Next
                'auto save excel
                oWB.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\TOTAL REC_REPORT.xlsx")
                MessageBox.Show("Export Successfull-> Total Rec REPORT")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Runs even if the export fails, so Excel is shut down and the summary row is
                ' always removed.
                oXL.Quit()
                oWB = Nothing
                oXL = Nothing
                DataGridView1.Rows.RemoveAt(summaryRow)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works like Button9, but also filters on invmode equal to ComboBox1's text, passed as the
    ''' single positional parameter. Afterwards it colours selected rows, refreshes both totals and
    ''' focuses the grid.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where invmode=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        Dim i As Integer
        ' A row turns gray with white text if any of its first five cells is selected. Every other
        ' row is reset to white with black text, so highlights from earlier selections are
        ' cleared.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        paymentdetailstotal()
        ' Refreshes the per-mode amounts after the payment totals, once the grid holds the
        ' filtered rows.
        invmodeamtshow()
        DataGridView1registrationrpt.Select()

    End Sub

End Class
