' Builds a bill-wise profit report for wholesale sales between two dates, reading the Jet database
' file named by accountwork.txtdataname. Button1 fills DataGridView1 with one row per bill (date,
' entry number, account, quantity, sale amount, purchase cost, profit, profit percent) and writes
' totals into the text boxes. The export and print buttons only reuse what that grid already
' holds: one writes an Excel file on the Desktop, the other copies the rows into the reporta table
' for printshow. Clicking a bill, or releasing a key on it, loads its detail lines and purchase
' rates into DataGridView1saleentry. Enter or a content click opens that bill in a new
' saleentrywho form. The cmd and reader variables are reused across handlers rather than declared
' locally.
Imports System.Data.OleDb

Public Class saleprofitbillwisewhosale
    ''' <summary>
    ''' Resets the totals and lists every wholesale bill whose invdate lies in the chosen range. It
    ''' then works out each bill's purchase cost and profit, and last the range-wide discount,
    ''' freight and net figures. The passes must run in this order because the cost pass reads the
    ''' entry numbers and sale amounts that the first pass writes into the grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim con As OleDbConnection = Nothing
        Dim con1 As OleDbConnection = Nothing
        Try
            Dim isldproq, fvalueisoq As Decimal
            Dim reader3 As OleDbDataReader
            Dim i As Integer

            ' Every total starts at 0 so that the running sums below, which add to Val of the
            ' current text, begin from zero on each run.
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
            DataGridView1.Rows.Clear()
            ' Two more connections to the same company file. The per-bill queries run on con1
            ' while the bill list reader on cnt is still open, so the two readers do not share a
            ' connection.
            con1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + accountwork.txtdataname.Text + ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            con1.Open()
            con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" + accountwork.txtdataname.Text + ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            con.Open()

            ' Bills are read in entry-number order between the two picker dates, and .Date strips
            ' the time of day from both bound values.
            cmd = New OleDbCommand("select sa.invdate,sa.entryno,sa.accountname from saleentrywho sa where sa.invdate between ? and ? order by entryno asc", cnt)
            cmd.Parameters.Add("?", OleDbType.Date).Value = datefromsale.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = datetosale.Value.Date
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Columns 3 to 7 are added as 0 and filled in below: quantity and amount by this
                ' loop, cost, profit and percent by the next pass.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), 0, 0, 0, 0, 0)
                ' Totals the quantity and amount over the bill's detail lines. A bill with no
                ' lines gets DBNull sums, which are stored as 0.
                cmd = New OleDbCommand("select sum(s.saleqty),sum(s.amount) from salewhosaledetail S where S.entryno= ?", con1)
                cmd.Parameters.AddWithValue("?", reader(1))
                reader3 = cmd.ExecuteReader
                reader3.Read()
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = IIf(IsDBNull(reader3(0)), 0, reader3(0))
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = IIf(IsDBNull(reader3(1)), 0, reader3(1))
                reader3.Close()
            Loop
            reader.Close()

            ' Both branches compute the same figures. A bill's cost is the sum of saleqty times
            ' purrate over its detail lines, joined to stockentry on product name and batch. A
            ' line with no matching stock row adds nothing, and a line matching several stock rows
            ' is counted once per match. Only the data access differs: a reader on con1 when
            ' chkgstrayeyn reads N, and a DataSet filled from cnt otherwise.
            For i = 0 To DataGridView1.Rows.Count - 1
                If chkgstrayeyn.Text = "N" Then
                    cmd = New OleDbCommand("select s.saleqty,p.purrate from stockentry p,salewhosaledetail S where p.productname=s.productname and p.batchno=s.batchno and s.entryno=?", con1)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        isldproq = isldproq + (reader(0) * reader(1))
                    Loop
                    reader.Close()
                    ' Example: lines of 10 at purrate 50 and 5 at 40 give a cost of 700. With a
                    ' sale amount of 1000, profit is 300 and the percent cell shows 30%.
                    DataGridView1.Rows(i).Cells(5).Value = Math.Round(isldproq, 2)
                    DataGridView1.Rows(i).Cells(6).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(4).Value) - Val(DataGridView1.Rows(i).Cells(5).Value), 2)
                    ' The percent is profit over sale amount. Val returns Double, so a bill with
                    ' sale amount 0 yields Infinity or NaN here instead of raising an exception.
                    DataGridView1.Rows(i).Cells(7).Value = Math.Round((Val(DataGridView1.Rows(i).Cells(6).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(4).Value)), 2) & "%"

                    ' Txtbill and txtsalevalue both collect the sale amounts, and Txtcost and
                    ' txtcostvalue both collect the costs, so each pair always holds the same
                    ' total.
                    Txtbill.Text = Val(Txtbill.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    txtsalevalue.Text = Val(txtsalevalue.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    Txtcost.Text = Val(Txtcost.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtcostvalue.Text = Val(txtcostvalue.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtprofit.Text = Val(txtprofit.Text) + Val(DataGridView1.Rows(i).Cells(6).Value)
                    ' Resets the accumulator for each bill; without it every bill's cost would
                    ' also include all the bills before it.
                    isldproq = 0
                Else

                    Dim ds2 As New DataSet
                    Dim sql2 As String = "select s.saleqty,p.purrate from stockentry p,salewhosaledetail S where p.productname=s.productname and p.batchno=s.batchno and s.entryno=?"
                    Dim da22 As New OleDbDataAdapter(sql2, cnt)
                    da22.SelectCommand.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    Dim ab22 As New OleDbCommandBuilder(da22)
                    da22.Fill(ds2, "salewhosaledetail")
                    ' Same sum as the reader branch, taken over the filled rows: quantity times
                    ' purchase rate for each joined line.
                    For Each r2 As DataRow In ds2.Tables(0).Rows
                        fvalueisoq = fvalueisoq + (r2.Item(0) * r2.Item(1))
                    Next

                    DataGridView1.Rows(i).Cells(5).Value = Math.Round(fvalueisoq, 2)
                    DataGridView1.Rows(i).Cells(6).Value = Math.Round(Val(DataGridView1.Rows(i).Cells(4).Value) - Val(DataGridView1.Rows(i).Cells(5).Value), 2)

                    DataGridView1.Rows(i).Cells(7).Value = Math.Round((Val(DataGridView1.Rows(i).Cells(6).Value) * Val(100) / Val(DataGridView1.Rows(i).Cells(4).Value)), 2) & "%"
                    Txtbill.Text = Val(Txtbill.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    txtsalevalue.Text = Val(txtsalevalue.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)
                    Txtcost.Text = Val(Txtcost.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtcostvalue.Text = Val(txtcostvalue.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    txtprofit.Text = Val(txtprofit.Text) + Val(DataGridView1.Rows(i).Cells(6).Value)
                    ' Per-bill reset, as in the other branch.
                    fvalueisoq = 0

                End If
            Next

            ' One aggregate query over the same date range returns a single row of bill-level
            ' totals: discount, freight, adjustment, cash discount and rounding. An empty range
            ' gives DBNull sums, and each of these is shown as 0.
            cmd = New OleDbCommand("select sum(totaldis),sum(frieghtamt),sum(adjamt),sum(cashdisamt),sum(roundedamt) from saleentrywho where invdate between ? and ?", con1)
            cmd.Parameters.Add("?", OleDbType.Date).Value = datefromsale.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = datetosale.Value.Date
            reader = cmd.ExecuteReader
            Do While reader.Read

                If IsDBNull(reader(0)) Then
                    txtdiscountamt.Text = 0
                Else
                    txtdiscountamt.Text = (reader(0))
                End If

                If IsDBNull(reader(1)) Then
                    txtfrieght.Text = 0

                Else
                    txtfrieght.Text = (reader(1))

                End If
                If IsDBNull(reader(2)) Then
                    txtadj.Text = 0
                Else
                    txtadj.Text = (reader(2))
                End If
                If IsDBNull(reader(3)) Then
                    txtcashdis.Text = 0
                Else
                    txtcashdis.Text = (reader(3))


                End If
                If IsDBNull(reader(4)) Then
                    txtroundedoff.Text = 0
                Else
                    txtroundedoff.Text = (reader(4))
                End If

            Loop
            reader.Close()

            
            ' Net sale is sale value minus discount, plus freight and adjustment, minus cash
            ' discount; the rounded-off total is displayed but not used here. Example: 1000 - 50 +
            ' 20 + 0 - 10 = 960.
            txtonamtsale.Text = Val(txtsalevalue.Text) - Val(txtdiscountamt.Text) + Val(txtfrieght.Text) + Val(txtadj.Text) - Val(Val(txtcashdis.Text))

            ' Profit on the net sale against total cost. With the cost of 700 from the example
            ' above, 960 - 700 = 260.
            txtprofitvaluepur.Text = Val(txtonamtsale.Text) - Val(txtcostvalue.Text)


            con1.Close()
            ' The empty check comes after all the queries, so with no bills the totals already
            ' read 0 when the message appears. Exit Sub still runs the Finally block.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                datefromsale.Select()
                Exit Sub
            End If
            GroupBox1.Hide()
            DataGridView1.Select()

        Catch ex As Exception
            ' Whichever query failed may have left reader open, and closing it lets later handlers
            ' reuse the variable.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        Finally
            ' Runs on success, on failure and on the early exit, so both extra connections are
            ' closed every time.
            If con IsNot Nothing Then con.Close()
            If con1 IsNot Nothing Then con1.Close()
        End Try
    End Sub

    Private Sub saleprofitbillwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        datefromsale.Select()
    End Sub

    ''' <summary>
    ''' Writes DataGridView1 into a new Excel workbook saved on the Desktop. If any cell in the
    ''' first grid row has an orange back color, only those orange-marked columns are written;
    ''' otherwise every column is written. Header text goes to sheet row 1 and the grid rows follow
    ''' from row 2. The color test reads row 0, so an exception from a missing row is shown by the
    ''' catch.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Add(Type.Missing)
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"
            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1
            Dim j As Integer
            Dim i As Integer
            ' count becomes 1 as soon as any column of row 0 is orange, which switches the export
            ' to orange columns only.
            Dim count As Integer = 0
            For j = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    count = 1
                End If
            Next
            'write the column headers to xlWorkSheet.
            For i = 0 To DataGridView1.Columns.Count - 1
                ' When count is 1, only orange columns pass the first test and the second test is
                ' skipped. When count is 0, no column is orange, so only the second test writes.
                ' Either way, each exported column advances StartCol exactly once.
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(i).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If
                If count = 0 Then
                    If StartRow = 1 Then
                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(i).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If
            Next
            StartCol = 1
            StartRow = StartRow + 1
            'write datagrid content
            For i = 0 To DataGridView1.Rows.Count - 1
                For j = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text
                        ' 0.00, so the following cells stay under their headers.
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If
                    End If
                    If count = 0 Then
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If
                    End If
                Next
                ' Column position restarts and the sheet row advances once per grid row.
                StartCol = 1
                StartRow = StartRow + 1
            Next
            'save the content of xlWorkSheet into a xlsx file
            xlWorkBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\Bill Wise Profit.xlsx")
            MessageBox.Show("Export Successfull To '---> Desktop <---'")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure, so the Excel instance started above is always told
            ' to quit.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the contents of the reporta table with the rows now in DataGridView1, then opens
    ''' printshow for the profitbillwisewithouttax report. Only the grid is copied, so Button1 must
    ''' have been run for the wanted dates first. An empty grid leaves reporta empty.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Columns r1 to r4 repeat the company name, first address line and the two date texts
            ' on every row. Columns r5 to r12 take grid cells 0 to 7. Appending "" turns an empty
            ' cell into an empty string parameter.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", datefromsale.Text)
            cmd.Parameters.AddWithValue("?", datetosale.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(5).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(7).Value & "")

            cmd.ExecuteNonQuery()
        Next
        ' The report key is set before Show, so printshow already holds it when it is displayed.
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

    ''' <summary>
    ''' Enter sends a Tab keystroke to move focus to the next control; Escape closes the form.
    ''' </summary>
    Private Sub datefromsale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromsale.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub datefromsale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromsale.ValueChanged
    End Sub

    Private Sub datetosale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetosale.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetosale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetosale.ValueChanged
    End Sub

    ''' <summary>
    ''' Escape on the show button brings back the date filter group that Button1 hides.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            datefromsale.Select()
        End If
    End Sub

    ''' <summary>
    ''' Loads the detail lines of the current bill, matched on the entry number in cell 1, into
    ''' DataGridView1saleentry. It then fills that grid's first column with each line's purchase
    ''' rate. The constant zeros in the select fill grid columns 12, 13, 16 and 17, and expirydate
    ''' is shown as month/year in column 11.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim antest As Date
            DataGridView1saleentry.Rows.Clear()
            cmd = New OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,disper1,disamt1,gstper,amount,expirydate,0,0,netrate,netamt,0,0,totaldis,gstamt,entryno,procode from salewhosaledetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read

                ' A DBNull expiry date cannot be assigned to a Date. Such a line raises an
                ' exception, the catch reports it, and the rows added before it stay in the grid.
                antest = reader(10)

                Me.DataGridView1saleentry.Rows.Add(0, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), antest.ToString("MM/yyyy"), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(19), reader(20))
            Loop
            reader.Close()
            Dim rr As Integer
            ' The purchase rate is looked up by batch and product name. With several matching
            ' stock rows the last one read wins; with none, column 0 keeps the 0 it was added
            ' with.
            For rr = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select purrate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(rr).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(rr).Cells(1).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    Me.DataGridView1saleentry.Rows(rr).Cells(0).Value = Math.Round(reader(0), 2)
                Loop
                reader.Close()
            Next

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Opens the bill only when the selected cell of the current row is the entry number
        ' column.
        If Me.DataGridView1.CurrentRow.Cells(1).Selected Then
            Dim c As New saleentrywho
            Me.AddOwnedForm(c)
            If accountwork.Labeldays.Text <= 0 Then
                saleentrywho.Enabled = False
            End If
            c.Show()
            ' The invoice number is assigned after Show, so the new form's Load has already run
            ' when txtinvno changes.
            c.txtinvno.Text = Me.DataGridView1.CurrentRow.Cells(1).Value

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Escape returns to the date filter. Enter opens the current bill the same way a content click
    ''' on the entry number cell does.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            datefromsale.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If Me.DataGridView1.CurrentRow.Cells(1).Selected Then
                Dim c As New saleentrywho
                Me.AddOwnedForm(c)
                If accountwork.Labeldays.Text <= 0 Then
                    saleentry.Enabled = False
                End If
                c.Show()
                c.txtinvno.Text = Me.DataGridView1.CurrentRow.Cells(1).Value

            End If
        End If

    End Sub

    ''' <summary>
    ''' Repeats the CellClick loading on every key release, so moving the current row with the arrow
    ''' keys refreshes the detail grid for the new bill.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Try
            Dim antest As Date
            DataGridView1saleentry.Rows.Clear()
            cmd = New OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,disper1,disamt1,gstper,amount,expirydate,0,0,netrate,netamt,0,0,totaldis,gstamt,entryno,procode from salewhosaledetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read

                antest = reader(10)

                Me.DataGridView1saleentry.Rows.Add(0, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), antest.ToString("MM/yyyy"), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(19), reader(20))
            Loop
            reader.Close()
            Dim rr As Integer
            For rr = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select purrate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(rr).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(rr).Cells(1).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    Me.DataGridView1saleentry.Rows(rr).Cells(0).Value = Math.Round(reader(0), 2)
                Loop
                reader.Close()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click

    End Sub
End Class
