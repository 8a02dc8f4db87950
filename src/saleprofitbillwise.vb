' Builds a bill-wise profit report for a chosen invoice date range, and lets the user drill into,
' export or print it. The calculate button fills DataGridView1 with one row per sale bill and adds
' the bill's quantity and amount from its detail lines. It prices each line at its batch's
' purchase rate to get cost, profit and profit percent, then sums these into the totals boxes
' along with bill-level discounts and charges. Selecting a bill row reloads DataGridView1saleentry
' with that bill's lines, and Enter or a click on the entry number opens the bill in the sale
' entry form. The export and print handlers read the grid as it stands, so the calculation has to
' run first.
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Color
Public Class saleprofitbillwise
    ''' <summary>
    ''' Recomputes the whole report from scratch in three passes: the bill list with detail sums,
    ''' then per-bill cost and profit, then the bill-level adjustments for the range.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cn1 As OleDbConnection = Nothing
        Dim cn As OleDbConnection = Nothing
        Try
            ' Every total is reset to 0 first, so a repeated run does not add onto an earlier
            ' result.
            Txtbill.Text = 0
            Txtcost.Text = 0
            txtprofit.Text = 0
            txtsalevalue.Text = 0
            txtfrieght.Text = 0
            txtadj.Text = 0
            txtcashdis.Text = 0
            txtcostvalue.Text = 0
            txtonamtsale.Text = 0
            txtdiscountamt.Text = 0
            txtprofitvaluepur.Text = 0
            txtroundedoff.Text = 0
            GroupBox1.Hide()
            Dim rplast As OleDb.OleDbDataReader
            Dim i As Integer
            Dim total As Decimal
            Dim cost As Decimal
            DataGridView1.Rows.Clear()
            ' Both connections open the company database named in accountwork.txtdataname,
            ' resolved under the application data directory.
            cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & accountwork.txtdataname.Text & ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            cn.Open()
            cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & accountwork.txtdataname.Text & ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            cn1.Open()
            ' Bills are read on cnt. The Jet date literals use month-day-year with only the date
            ' part of each picker, and BETWEEN includes both end dates.
            cmd = New OleDbCommand("select sa.invdate,sa.entryno,sa.accountname from saleentry sa where sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Columns are date, entry number, account, quantity, amount, cost, profit and
                ' profit percent; the last five start at 0 and are filled below.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), 0, 0, 0, 0, 0)
                ' The detail sums run on cn rather than cnt, whose reader stays open for the whole
                ' loop.
                cmd = New OleDbCommand("select sum(s.saleqty),sum(s.amount) from saleentrydetail S where S.entryno= ?", cn)
                cmd.Parameters.AddWithValue("@entryno", reader(1))
                rplast = cmd.ExecuteReader
                rplast.Read()
                ' SUM over a bill with no detail lines returns NULL, so 0 is stored instead.
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = IIf(IsDBNull(rplast(0)), 0, rplast(0))
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = IIf(IsDBNull(rplast(1)), 0, rplast(1))
                rplast.Close()
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Both branches compute the same per-bill figures; only the name of the
                ' accumulator differs.
                If chkgstrayeyn.Text = "N" Then
                    Dim da As New DataSet
                    Dim ds As OleDbDataAdapter
                    Dim dr As OleDbCommandBuilder
                    ' Each detail line is joined to the stock row with the same product name and
                    ' batch number. A line with no matching stock row drops out and adds no cost,
                    ' and a line matching several stock rows is counted once per match.
                    ds = New OleDbDataAdapter("select s.saleqty,p.purrate from stockentry p,saleentrydetail S where p.productname=s.productname and p.batchno=s.batchno and s.entryno=?", cnt)
                    ds.SelectCommand.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(1).Value)
                    dr = New OleDbCommandBuilder(ds)
                    ds.Fill(da, "saleentrydetail")
                    For Each row As DataRow In da.Tables(0).Rows
                        ' Cost is quantity times purchase rate, for example 10 units at 80 gives
                        ' 800.
                        total = total + (row(0) * row(1))
                    Next
                    DataGridView1.Rows(i).Cells(5).Value = Math.Round(total, 2)
                    ' Profit is amount minus cost, for example 1000 - 800 = 200, and the percent
                    ' is 200 * 100 / 1000 = "20%". Val yields Double, so a bill with amount 0
                    ' divides by zero in floating point rather than raising an error.
                    DataGridView1.Rows(i).Cells(6).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(4).Value) - Val(DataGridView1.Rows(i).Cells(5).Value), 2)
                    DataGridView1.Rows(i).Cells(7).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(6).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(4).Value), 2) & "%"
                    ' Txtbill and txtsalevalue receive the same running sum of amounts, as Txtcost
                    ' and txtcostvalue do for cost.
                    Txtbill.Text = Val(Txtbill.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    txtsalevalue.Text = Val(txtsalevalue.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    Txtcost.Text = Val(Txtcost.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtcostvalue.Text = Val(txtcostvalue.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtprofit.Text = Val(txtprofit.Text) + Val(DataGridView1.Rows(i).Cells(6).Value)
                    ' Nothing assigned to a Decimal is 0, so the next bill's cost starts afresh.
                    total = Nothing
                Else
                    Dim da As New DataSet
                    Dim ds As OleDbDataAdapter
                    Dim dr As OleDbCommandBuilder
                    ds = New OleDbDataAdapter("select s.saleqty,p.purrate from stockentry p,saleentrydetail S where p.productname=s.productname and p.batchno=s.batchno and s.entryno=?", cnt)
                    ds.SelectCommand.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(1).Value)
                    dr = New OleDbCommandBuilder(ds)
                    ds.Fill(da, "saleentrydetail")
                    For Each row As DataRow In da.Tables(0).Rows
                        cost = cost + (row(0) * row(1))
                    Next
                    DataGridView1.Rows(i).Cells(5).Value = Math.Round(cost, 2)
                    DataGridView1.Rows(i).Cells(6).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(4).Value) - Val(DataGridView1.Rows(i).Cells(5).Value), 2)
                    DataGridView1.Rows(i).Cells(7).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(6).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(4).Value), 2) & "%"
                    Txtbill.Text = Val(Txtbill.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    txtsalevalue.Text = Val(txtsalevalue.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    Txtcost.Text = Val(Txtcost.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtcostvalue.Text = Val(txtcostvalue.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtprofit.Text = Val(txtprofit.Text) + Val(DataGridView1.Rows(i).Cells(6).Value)
                    cost = Nothing
                End If
            Next
            ' Returns one aggregate row over all bills in the same range. Each SUM is NULL when no
            ' bill falls in the range, and the checks below turn that into 0.
            cmd = New OleDbCommand("select sum(totaldis),sum(frieghtamt),sum(adjamt),sum(cashdisamt),sum(roundedamt) from saleentry where invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cn)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    txtdiscountamt.Text = 0
                Else
                    txtdiscountamt.Text = reader(0)
                End If
                If IsDBNull(reader(1)) Then
                    txtfrieght.Text = 0
                Else
                    txtfrieght.Text = reader(1)
                End If
                If IsDBNull(reader(2)) Then
                    txtadj.Text = 0
                Else
                    txtadj.Text = reader(2)
                End If
                If IsDBNull(reader(3)) Then
                    txtcashdis.Text = 0
                Else
                    txtcashdis.Text = reader(3)
                End If
                If IsDBNull(reader(4)) Then
                    txtroundedoff.Text = 0
                Else
                    txtroundedoff.Text = reader(4)
                End If
            End While
            reader.Close()
            ' Net sale is sale value minus discount plus freight plus adjustment minus cash
            ' discount, for example 1000 - 50 + 20 + 0 - 10 = 960. Profit on purchase is then 960
            ' - 800 = 160 for a cost of 800.
            txtonamtsale.Text = Val(txtsalevalue.Text) - Val(txtdiscountamt.Text) + Val(txtfrieght.Text) + Val(txtadj.Text) - Val(Val(txtcashdis.Text))
            txtprofitvaluepur.Text = Val(txtonamtsale.Text) - Val(txtcostvalue.Text)
            cn.Close()
            ' With no bills in range the message is shown and focus returns to the from-date
            ' picker, so the user can pick another range.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ----" & ">", MsgBoxStyle.OkOnly)
                datefromsale.Select()

            Else
                GroupBox1.Hide()
                DataGridView1.Select()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so both connections opened above are closed even
            ' when a query throws.
            If cn IsNot Nothing Then cn.Close()
            If cn1 IsNot Nothing Then cn1.Close()
        End Try
    End Sub

    Private Sub saleprofitbillwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        datefromsale.Select()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Excel is started through COM interop, and the finally block quits it whatever happens
        ' during the export.
        Dim xlApp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Add()
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try

            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"

            Dim StartRow As Integer = 1 '1 For Column Name
            Dim StartCol As Integer = 1
            Dim j As Integer
            Dim i As Integer
            Dim cnt1 As Integer
            Dim k As Integer
            ' cnt1 becomes 1 when any cell of the first grid row has an orange background. That
            ' limits the export to the orange columns; otherwise every column is written. Reading
            ' Rows(0) on an empty grid throws, and the catch reports it.
            For k = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(k).Style.BackColor = Orange Then
                    cnt1 = 1
                End If
            Next

            ' Row 1 of the sheet holds the headers. At most one of the two checks fires for a
            ' column, since cnt1 is 1 exactly when some first-row cell is orange.
            For j = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(j).Style.BackColor = Orange Then
                    If StartRow = 1 Then xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    StartCol += 1
                End If
                If cnt1 = 0 Then
                    If StartRow = 1 Then xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    StartCol += 1
                End If
            Next
            StartCol = 1
            StartRow = StartRow + 1

            For i = 0 To DataGridView1.Rows.Count - 1

                For j = 0 To DataGridView1.Columns.Count - 1
                    ' The first row's colours decide the columns for every data row, and an empty
                    ' cell is written as "0.00".
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Orange Then
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If cnt1 = 0 Then
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                Next
                StartCol = 1
                StartRow += 1
            Next

            ' The workbook is saved on the user's desktop under a fixed name, so each export
            ' targets the same file.
            xlWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Bill Wise Profit.xlsx")
            MessageBox.Show("Export Successfull To '--->" & " Desktop " & "<---'")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the reporta table from the grid and opens the print form on it; all earlier rows of
    ''' reporta are deleted first.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim i As Integer
        connection.cmd = New OleDbCommand("delete from reporta", cnt)
        connection.cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1.Rows.Count - 1
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' r1 to r4 repeat the company name, address and date range on every row. r5 to r12 are
            ' the eight grid columns, turned into strings, with an empty string for a null cell.
            connection.cmd.Parameters.AddWithValue("@r1", accountwork.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("@r2", accountwork.Labeladdress1.Text)
            connection.cmd.Parameters.AddWithValue("@r3", datefromsale.Text)
            connection.cmd.Parameters.AddWithValue("@r4", datetosale.Text)
            connection.cmd.Parameters.AddWithValue("@r5", "" & DataGridView1.Rows(i).Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("@r6", "" & DataGridView1.Rows(i).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("@r7", "" & DataGridView1.Rows(i).Cells(2).Value)
            connection.cmd.Parameters.AddWithValue("@r8", "" & DataGridView1.Rows(i).Cells(3).Value)
            connection.cmd.Parameters.AddWithValue("@r9", "" & DataGridView1.Rows(i).Cells(4).Value)
            connection.cmd.Parameters.AddWithValue("@r10", "" & DataGridView1.Rows(i).Cells(5).Value)
            connection.cmd.Parameters.AddWithValue("@r11", "" & DataGridView1.Rows(i).Cells(6).Value)
            connection.cmd.Parameters.AddWithValue("@r12", "" & DataGridView1.Rows(i).Cells(7).Value)
            connection.cmd.ExecuteNonQuery()
        Next
        ' The label text tells printshow which report to show.
        printshow.Label1printshow.Text = "profitbillwisewithouttax"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox1.Show()
        datefromsale.Select()
    End Sub

    Private Sub datefromsale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromsale.KeyDown
        ' Enter sends Tab so the keyboard moves on to the next control; Escape on the from-date
        ' picker closes the form.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub datefromsale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromsale.ValueChanged

    End Sub

    Private Sub datetosale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetosale.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub datetosale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetosale.ValueChanged

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
        ' Escape shows the date filter group again and puts focus back on the from-date picker.
        If e.KeyCode = Keys.Escape Then GroupBox1.Show() : datefromsale.Select()
    End Sub

    ''' <summary>
    ''' Loads the line items of the clicked bill into DataGridView1saleentry, then fills column 0
    ''' with each line's purchase rate.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            DataGridView1saleentry.Rows.Clear()
            Dim exp As Date
            Dim i, j As Integer
            ' The literal zero columns only pad each row to the detail grid's column layout.
            cmd = New OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,disper1,disamt1,gstper,amount,expirydate,0,0,netrate,netamt,0,0,totaldis,gstamt,entryno,procode from saleentrydetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1.CurrentRow.Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The expiry value must convert to a date. A NULL fails the conversion, and the
                ' catch shows the message while leaving the rows read so far.
                exp = reader(10)
                DataGridView1saleentry.Rows.Add(0, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), exp.ToString("MM/yyyy"), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(19), reader(20))
            End While
            reader.Close()

            For j = 0 To DataGridView1saleentry.Rows.Count - 1
                ' If several stock rows match the batch and product, the last one read sets the
                ' rate; if none match, column 0 keeps its 0.
                cmd = New OleDbCommand("select purrate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("@batchno", "" & DataGridView1saleentry.Rows(j).Cells(2).Value)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1saleentry.Rows(j).Cells(1).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1saleentry.Rows(j).Cells(0).Value = Math.Round(reader(0), 2)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Opens the bill only when the entry-number cell is the selected one. The form is shown
        ' disabled when accountwork.Labeldays holds a value of 0 or less, and the invoice number
        ' is set after Show.
        If DataGridView1.CurrentRow.Cells(1).Selected Then
            Dim f As New saleentry
            Me.AddOwnedForm(f)
            If accountwork.Labeldays.Text <= 0 Then
                f.Enabled = False
            End If
            f.Show()
            f.txtinvno.Text = DataGridView1.CurrentRow.Cells(1).Value
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then GroupBox1.Show() : datefromsale.Select()
        ' Enter on the entry-number cell works like clicking it and opens the bill in the sale
        ' entry form.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.CurrentRow.Cells(1).Selected Then
                Dim f As New saleentry
                Me.AddOwnedForm(f)
                If accountwork.Labeldays.Text <= 0 Then
                    f.Enabled = False
                End If
                f.Show()
                f.txtinvno.Text = DataGridView1.CurrentRow.Cells(1).Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the detail load of the cell-click handler, so moving between bills with the keyboard
    ''' refreshes the line items too.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Try
            DataGridView1saleentry.Rows.Clear()
            Dim exp As Date
            Dim i, j As Integer
            cmd = New OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,disper1,disamt1,gstper,amount,expirydate,0,0,netrate,netamt,0,0,totaldis,gstamt,entryno,procode from saleentrydetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1.CurrentRow.Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                exp = reader(10)
                DataGridView1saleentry.Rows.Add(0, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), exp.ToString("MM/yyyy"), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(19), reader(20))
            End While
            reader.Close()

            For j = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select purrate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("@batchno", "" & DataGridView1saleentry.Rows(j).Cells(2).Value)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1saleentry.Rows(j).Cells(1).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1saleentry.Rows(j).Cells(0).Value = Math.Round(reader(0), 2)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Closes the reader if the failure left it open, so it does not stay open on cnt after
            ' the message.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
