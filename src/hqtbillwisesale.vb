' Builds a bill-wise sales report grouped by hqtname. The load handler fills a checklist with the
' distinct hqtname values. The run button lists each account under the checked names, followed by
' its invoices in the chosen date range, with a total per account and a grand total. The export
' button writes the grid to an Excel workbook on the desktop. Export column choice is stored in
' the grid itself: Enter toggles an orange back color on the first row's cell of the current
' column, and the export reads those colors back.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class hqtbillwisesale

    ''' <summary>
    ''' Produces the report in one pass. The shared connection returns the matching accounts in
    ''' order. For each account, a header row is written, then one row per invoice read over the
    ''' local connection, and the running sums become the account's Total row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Show()
        GroupBox2.Show()
        DataGridView1hqtbillwiseparty.Show()
        Dim mycon As OleDb.OleDbConnection = Nothing
        Try
            Dim str As String = ""
            Dim hqtnames As New List(Of Object)
            ' Adds one "?" per checked item, so three checked names give "?,?,?". The names are
            ' kept in the same order because OleDb binds "?" parameters by position, in the order
            ' they are added.
            For u As Integer = 0 To chkstep2hqt.Items.Count - 1

                If chkstep2hqt.GetItemChecked(u) = True Or chkstep2hqt.GetItemChecked(u) = CheckState.Checked Then

                    If str = "" Then
                        str = "?"
                    Else
                        str = str & "," & "?"
                    End If
                    hqtnames.Add(chkstep2hqt.Items(u))
                End If
            Next
            DataGridView1hqtbillwiseparty.Rows.Clear()
            ' comparison keeps its empty value through the loop, so the test below holds for every
            ' account row whose hqtname is not empty.
            Dim comparison As String = ""
            Dim k As Integer = 0
            ' gt1 to gt5 hold the current account's sums of total amount, discount, tax, rounded
            ' amount and net amount. The g_ variables collect the sums of accounts already closed
            ' off.
            Dim gt1 As Decimal = 0
            Dim gt2 As Decimal = 0
            Dim gt3 As Decimal = 0
            Dim gt4 As Decimal = 0
            Dim gt5 As Decimal = 0
            Dim g_tamt As Decimal = 0
            Dim g_discount As Decimal = 0
            Dim g_tax As Decimal = 0
            Dim g_roundedoff As Decimal = 0
            Dim g_netamt As Decimal = 0

            mycon = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            mycon.Open()
            ' Runs on connection.cnt, which this method never opens, so that connection must
            ' already be open. If nothing is checked, the IN list is empty and any resulting error
            ' reaches the Catch.
            connection.cmd = New OleDb.OleDbCommand("select acc.hqtname,acc.accname from accountnameentry acc where acc.hqtname in(" & str & ")", connection.cnt)
            For Each hqtname As Object In hqtnames
                connection.cmd.Parameters.AddWithValue("?", hqtname)
            Next
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read

                If comparison <> connection.reader(0) Then
                    k = k + 1
                    ' A Total row for the previous account is written only from the second account
                    ' on, because when k is 1 nothing precedes it.
                    If k > 1 Then
                        DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(gt1, 2), Val(gt2), Val(gt3), Val(gt4), Val(gt5))
                    End If
                    ' Folds the finished account's sums into the grand totals before resetting
                    ' them. On the first account these sums are all zero.
                    g_tamt = g_tamt + Val(gt1)
                    g_discount = g_discount + Val(gt2)
                    g_tax = g_tax + Val(gt3)
                    g_roundedoff = g_roundedoff + Val(gt4)
                    g_netamt = g_netamt + Val(gt5)
                    gt1 = 0
                    gt2 = 0
                    gt3 = 0
                    gt4 = 0
                    gt5 = 0
                    DataGridView1hqtbillwiseparty.Rows.Add(connection.reader(0), connection.reader(1))
                    ' Rows.Count - 2 picks the row just added only while the grid keeps its blank
                    ' new-row at the end.
                    DataGridView1hqtbillwiseparty.Rows(DataGridView1hqtbillwiseparty.Rows.Count - 2).DefaultCellStyle.BackColor = Color.Yellow
                    ' Jet date literals between # marks are read month first, hence the MM-dd-yyyy
                    ' format. The last column adds the rounded amount to the net amount.
                    connection.cmd = New OleDb.OleDbCommand("select sa.invno,sa.invdate,sa.totalamt,sa.totaldis,sa.totaltax,sa.roundedamt,sa.netamt+sa.roundedamt from saleentrywho sa where sa.invdate between #" & (datefromsale.Value).ToString("MM-dd-yyyy") & "# and #" & (datetosale.Value).ToString("MM-dd-yyyy") & "# and sa.accountname= ?", mycon)
                    connection.cmd.Parameters.AddWithValue("?", connection.reader(1))

                    Dim drj As OleDb.OleDbDataReader
                    drj = connection.cmd.ExecuteReader
                    While drj.Read

                        ' The first two cells stay blank so invoice rows sit under the account
                        ' header. Val turns each amount into a number for the sums, even when the
                        ' field is not numeric.
                        DataGridView1hqtbillwiseparty.Rows.Add("", "", drj(0), drj(1), drj(2), drj(3), drj(4), drj(5), drj(6))
                        gt1 = gt1 + Val(drj(2))
                        gt2 = gt2 + Val(drj(3))
                        gt3 = gt3 + Val(drj(4))
                        gt4 = gt4 + Val(drj(5))
                        gt5 = gt5 + Val(drj(6))
                    End While
                    drj.Close()
                    For u As Integer = 0 To DataGridView1hqtbillwiseparty.Rows.Count - 1
                        txtfrom.Text = datefromsale.Text
                        txttosale.Text = datetosale.Text
                    Next
                End If
            End While
            connection.reader.Close()
            groupinfosalehqtbillpaty.Hide()
            DataGridView1hqtbillwiseparty.Focus()
            mycon.Close()
            ' The last account's sums are never closed off inside the loop, so its Total row is
            ' written here, and the Grand Total adds them to the g_ values. For example, account A
            ' with invoices of 100 and 50 and account B with 30 give Totals of 150 and 30 and a
            ' Grand Total of 180.
            DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(gt1, 2), Val(gt2), Val(gt3), Val(gt4), Val(gt5))
            DataGridView1hqtbillwiseparty.Rows.Add("", "Grand Total:", "", "", Val(g_tamt) + Val(gt1), Val(Val(g_discount) + Val(gt2)), Val(Val(g_tax) + Val(gt3)), Val(Val(g_roundedoff) + Val(gt4)), Val(Val(g_netamt) + Val(gt5)))
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the reader and the local connection whether or not the report succeeded, so a
            ' failed run leaves neither open.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            If mycon IsNot Nothing Then
                mycon.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Hides the result panels until a report is run, then lists each distinct hqtname once. The
    ''' list uses the shared connection, which must already be open.
    ''' </summary>
    Private Sub hqtbillwisesale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        GroupBox2.Hide()
        DataGridView1hqtbillwiseparty.Hide()
        TextBox1.Text = accountwork.Labelcompany.Text
        datefromsale.Select()
        Try
            connection.cmd = New OleDb.OleDbCommand("select distinct hqtname from accountnameentry", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read

                chkstep2hqt.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Checks or clears every hqtname at once, to match the state of this box.
        If CheckBox1.Checked = True Then
            For u As Integer = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(u, True)
            Next
        Else
            For u As Integer = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(u, False)
            Next
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Hides the filter panel. Pressing Escape in the grid shows it again.
        groupinfosalehqtbillpaty.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Exports the grid through Excel automation. The cells of row 0 act as column selectors.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim mycol As Integer
        Dim myrow As Integer
        Dim oRng As Excel._Worksheet
        Dim xlapp As Excel._Application = New Excel.Application
        Dim wbook As Excel._Workbook = xlapp.Workbooks.Add
        Try
            oRng = wbook.ActiveSheet
            oRng.Name = "ExportedFromDatGrid"
            myrow = 1
            mycol = 1
            Dim printvar As Integer = 0
            ' printvar becomes 1 if any column is marked orange. Only marked columns are then
            ' exported; with none marked, every column is. If columns 2 and 4 are marked, sheet
            ' columns A and B get those two.
            For x As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows(0).Cells(x).Style.BackColor = Color.Orange Then
                    printvar = 1
                End If
            Next
            ' Writes the header row from the grid's column headers, advancing mycol only for
            ' exported columns.
            For c As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    If myrow = 1 Then
                        oRng.Cells(myrow, mycol) = DataGridView1hqtbillwiseparty.Columns(c).HeaderText
                    End If
                    mycol = mycol + 1

                End If
                If printvar = 0 Then
                    If myrow = 1 Then
                        oRng.Cells(myrow, mycol) = DataGridView1hqtbillwiseparty.Columns(c).HeaderText
                    End If
                    mycol = mycol + 1
                End If
            Next
            mycol = 1
            myrow = myrow + 1
            ' Writes one sheet row per grid row. A cell whose value compares equal to Nothing is
            ' written as "0.00".
            For r As Integer = 0 To DataGridView1hqtbillwiseparty.Rows.Count - 1
                For c As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                    If DataGridView1hqtbillwiseparty.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        If DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value <> Nothing Then
                            ' A leading apostrophe makes Excel store the value as text instead of
                            ' converting it.
                            If c = 3 Then
                                oRng.Cells(myrow, mycol) = "'" & DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value.ToString
                            Else
                                oRng.Cells(myrow, mycol) = DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value.ToString
                            End If

                            mycol = mycol + 1
                        Else
                            oRng.Cells(myrow, mycol) = "0.00"
                            mycol = mycol + 1
                        End If

                    End If
                    If printvar = 0 Then
                        If DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value <> Nothing Then

                            If c = 1 Or c = 4 Or c = 6 Then
                                oRng.Cells(myrow, mycol) = "'" & DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value.ToString
                            Else
                                oRng.Cells(myrow, mycol) = DataGridView1hqtbillwiseparty.Rows(r).Cells(c).Value.ToString
                            End If

                            mycol = mycol + 1
                        Else
                            oRng.Cells(myrow, mycol) = "0.00"
                            mycol = mycol + 1
                        End If

                    End If
                Next
                mycol = 1
                myrow = myrow + 1
            Next
            ' Saves under a fixed name on the current user's desktop.
            wbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\hqt waie sale report.xlsx")
            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes the workbook without saving again and quits the Excel instance started above,
            ' on success and on failure alike.
            wbook.Close(False)
            xlapp.Quit()
            wbook = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1hqtbillwiseparty_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1hqtbillwiseparty.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter toggles the orange export mark on row 0's cell in the current column, then moves
    ''' right. Escape shows the filter panel again with focus on the start date.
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
            ' Sends Tab so the cursor moves to the next column. Marking e as handled stops the
            ' default move down a row.
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.Escape Then
            groupinfosalehqtbillpaty.Show()
            datefromsale.Select()
        Else

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub
End Class
