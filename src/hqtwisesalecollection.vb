' Builds a sale summary grouped by the hqtname column of account records over a date range, and
' exports the resulting grid to an Excel workbook on the desktop. The load handler fills a
' checklist with the distinct hqtname values. Button1 turns the checked values into a
' parameterised IN query, then runs a summed sale query for each returned account and writes
' header, detail and total rows into the grid. Pressing Enter in the grid marks or unmarks columns
' in orange on its first row. Button4 exports only the marked columns, or every column when none
' is marked.
Imports System.Data
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Public Class hqtwisesalecollection
    ''' <summary>
    ''' Fills the grid in blocks: a yellow header row with hqtname and account name, one detail row
    ''' of summed sales, then a "Total:" row before the next block starts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Show()
        GroupBox2.Show()
        DataGridView1hqtbillwiseparty.Show()
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>")
        Try
            Dim strhqtstep2, strhqtname As String
            Dim strstate2 As CheckState
            Dim hqtnames As New List(Of Object)
            strhqtstep2 = ""
            ' Adds one "?" placeholder per checked item and keeps the values in the same order,
            ' because OleDb placeholders are positional; for example, checking items 0 and 2 gives
            ' "?,?" with those two values.
            For i = 0 To chkstep2hqt.Items.Count - 1
                strstate2 = chkstep2hqt.GetItemChecked(i)
                If strstate2 = CheckState.Checked Or strstate2 = True Then
                    If strhqtstep2 = "" Then
                        strhqtstep2 = "?"
                    Else
                        strhqtstep2 = strhqtstep2 & "," & "?"
                    End If
                    hqtnames.Add(chkstep2hqt.Items(i))
                End If
            Next i

            ' Running totals for the current block; the "all" variables collect grand totals
            ' across blocks.
            DataGridView1hqtbillwiseparty.Rows.Clear()
            strhqtname = ""
            Dim intuntcount As Integer = 0
            Dim netdecnetamt As Decimal = 0
            Dim netdisamt As Decimal = 0
            Dim nettaxamt As Decimal = 0
            Dim netroundedoff As Decimal = 0
            Dim netcrdbsaletot As Decimal = 0

            Dim netdecnetamtall As Decimal = 0
            Dim netdisamtall As Decimal = 0
            Dim nettaxamtall As Decimal = 0
            Dim netroundedoffall As Decimal = 0
            Dim netcrdbsaletotall As Decimal = 0
            cn.Open()
            ' With nothing checked, the IN list is empty and any resulting error is shown by the
            ' Catch message box.
            cmd = New OleDbCommand("select acc.hqtname,acc.accname from accountnameentry acc where acc.hqtname in(" & strhqtstep2 & ")", cnt)
            For Each hqtname As Object In hqtnames
                cmd.Parameters.AddWithValue("?", hqtname)
            Next
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' strhqtname is not reassigned in this loop, so the test compares against the
                ' empty string and each row with a non-empty hqtname opens its own block.
                If strhqtname <> reader(0) Then
                    intuntcount = intuntcount + 1
                    ' The total for the previous block is written before the new header, so the
                    ' first block gets none here; the last block's total is added after the loop.
                    If intuntcount > 1 Then
                        DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(netdecnetamt, 2), Val(netdisamt), Val(nettaxamt), Val(netroundedoff), Val(netcrdbsaletot))
                    End If
                    ' Folds the finished block into the grand totals, then clears the block totals
                    ' for the new block.
                    netdecnetamtall = netdecnetamtall + Val(netdecnetamt)
                    netdisamtall = netdisamtall + Val(netdisamt)
                    nettaxamtall = nettaxamtall + Val(nettaxamt)
                    netroundedoffall = netroundedoffall + Val(netroundedoff)
                    netcrdbsaletotall = netcrdbsaletotall + Val(netcrdbsaletot)
                    netdecnetamt = 0
                    netdisamt = 0
                    nettaxamt = 0
                    netroundedoff = 0
                    netcrdbsaletot = 0
                    DataGridView1hqtbillwiseparty.Rows.Add(reader(0), reader(1))
                    ' Count - 2 targets the header row just added when the grid keeps its trailing
                    ' blank new-entry row.
                    DataGridView1hqtbillwiseparty.Rows(DataGridView1hqtbillwiseparty.Rows.Count - 2).DefaultCellStyle.BackColor = Color.Yellow
                    ' Dates are formatted month-day-year inside # delimiters as Jet date literals.
                    ' The query returns one row that is all zeros except the sixth column, which
                    ' holds the sum of netamt plus roundedamt for this account.
                    cmd = New OleDbCommand("select 0,0,0,0,0,sum(sa.netamt+sa.roundedamt),0 from saleentrywho sa where sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sa.accountname= ?", cn)
                    cmd.Parameters.AddWithValue("?", reader(1))
                    Dim reader1 As OleDbDataReader
                    reader1 = cmd.ExecuteReader
                    Do While reader1.Read
                        DataGridView1hqtbillwiseparty.Rows.Add("", "", reader1(0), reader1(1), reader1(2), reader1(3), reader1(4), reader1(5), reader1(6))
                        ' The sum is DBNull when the account has no sales in the range and is then
                        ' counted as 0. Both the detail row and the total row place this value in
                        ' grid column 7, so the block total equals the sum of its accounts' sales.
                        netroundedoff = netroundedoff + If(IsDBNull(reader1(5)), 0D, CDec(reader1(5)))
                    Loop
                    reader1.Close()

                    ' Copies the chosen dates into the display text boxes.
                    For k = 0 To DataGridView1hqtbillwiseparty.Rows.Count - 1
                        txtfrom.Text = datefromsale.Text
                        txttosale.Text = datetosale.Text

                    Next k
                End If
            Loop
            ' Writes the total row for the last block, but only if at least one block was opened.
            If intuntcount > 0 Then
                DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(netdecnetamt, 2), Val(netdisamt), Val(nettaxamt), Val(netroundedoff), Val(netcrdbsaletot))
            End If
            reader.Close()
            ' Hides the parameter panel once the grid is filled; Escape in the grid brings it
            ' back.
            groupinfosalehqtbillpaty.Hide()
            DataGridView1hqtbillwiseparty.Focus()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the connection even when a query throws.
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Starts with results hidden, so only the parameter panel is visible until Button1 runs.
    ''' </summary>
    Private Sub hqtbillwisesale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        GroupBox2.Hide()

        DataGridView1hqtbillwiseparty.Hide()

        Me.TextBox1.Text = accountwork.Labelcompany.Text
        datefromsale.Select()
        Try
            ' Uses the shared cnt connection, not a local one; each distinct hqtname becomes one
            ' checklist item.
            cmd = New OleDbCommand("select distinct hqtname from accountnameentry", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read
                chkstep2hqt.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Checks or unchecks every hqtname item to match CheckBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, True)
            Next i
        Else
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, False)
            Next i

        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        groupinfosalehqtbillpaty.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Starts Excel through COM automation and adds a blank workbook whose active sheet
        ' receives the grid.
        Dim xlApp As Excel._Application = New Excel.ApplicationClass
        Dim xlWorkBook As Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)
        Dim xlWorkSheet As Excel._Worksheet = Nothing

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"

            Dim StartX As Integer = 1
            Dim StartY As Integer = 1
            Dim gstk As Integer = 0
            ' gstk becomes 1 if any first-row cell is orange, switching the export from all
            ' columns to the marked ones only.
            For j As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    gstk = 1
                End If
            Next
            ' Writes header texts in row 1; StartY advances only for the columns being exported,
            ' so the sheet has no gaps.
            For i As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If StartX = 1 Then
                        xlWorkSheet.Cells(StartX, StartY) = DataGridView1hqtbillwiseparty.Columns(i).HeaderText
                    End If
                    StartY += 1
                End If
                If gstk = 0 Then
                    If StartX = 1 Then
                        xlWorkSheet.Cells(StartX, StartY) = DataGridView1hqtbillwiseparty.Columns(i).HeaderText
                    End If
                    StartY += 1
                End If
            Next

            ' Data rows start at sheet row 2, and StartY restarts at column 1 for each grid row.
            StartY = 1
            StartX += 1
            For i As Integer = 0 To DataGridView1hqtbillwiseparty.Rows.Count - 1
                For j As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                    ' Column selection is always read from the first grid row, where the Enter key
                    ' sets the orange marks.
                    If DataGridView1hqtbillwiseparty.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If Not IsDBNull(DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value) AndAlso DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value <> Nothing Then
                            ' A leading apostrophe makes Excel store the value as text instead of
                            ' converting it.
                            If (j = 3) Then
                                xlWorkSheet.Cells(StartX, StartY) = "'" & DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value.ToString()
                            Else
                                xlWorkSheet.Cells(StartX, StartY) = DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value.ToString()
                            End If
                            StartY += 1
                        Else
                            ' Null or empty cells are written as "0.00", so every exported column
                            ' gets a value in every row.
                            xlWorkSheet.Cells(StartX, StartY) = "0.00"
                            StartY += 1
                        End If

                    End If

                    If gstk = 0 Then
                        If Not IsDBNull(DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value) AndAlso DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value <> Nothing Then
                            ' When exporting every column, columns 1, 4 and 6 are kept as text.
                            If (j = 1 Or j = 4 Or j = 6) Then
                                xlWorkSheet.Cells(StartX, StartY) = "'" & DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value.ToString()

                            Else
                                xlWorkSheet.Cells(StartX, StartY) = DataGridView1hqtbillwiseparty.Rows(i).Cells(j).Value.ToString()

                            End If
                            StartY += 1
                        Else
                            xlWorkSheet.Cells(StartX, StartY) = "0.00"
                            StartY += 1

                        End If

                    End If

                Next

                StartY = 1
                StartX += 1
            Next

            ' Saves to a fixed file name on the current user's desktop.
            xlWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\hqt waie sale report.xlsx")
            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quits Excel in Finally, so the process is closed even when the export fails.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1hqtbillwiseparty_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1hqtbillwiseparty.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter toggles the current column's first-row cell between orange and white, which marks the
    ''' column for Button4's export.
    ''' </summary>
    Private Sub DataGridView1hqtbillwiseparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1hqtbillwiseparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1hqtbillwiseparty.Rows.Count > 0 Then
                If DataGridView1hqtbillwiseparty.Rows(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    DataGridView1hqtbillwiseparty.Rows(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else

                    DataGridView1hqtbillwiseparty.Rows(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange
                End If

            End If
            ' Moves to the next cell, and Handled suppresses the default Enter move to the next
            ' row.
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
        ' Escape reopens the parameter panel and puts focus on the from-date picker.
        If e.KeyCode = Keys.Escape Then
            groupinfosalehqtbillpaty.Show()
            datefromsale.Select()
        Else

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub
End Class
