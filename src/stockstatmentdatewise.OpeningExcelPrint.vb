' Builds a date-wise stock statement in a grid that holds one product per row, then exports the
' grid to Excel or copies it into a table for printing. oppstockdatewise fills each row's opening
' quantity and value from stockentry. It then adds purchase, estimate-purchase, credit-note,
' wholesale-sale and debit-note quantities from the opening date range, and nets them into column
' 8. The Excel button writes either only the columns marked orange in the first row, or every
' column. The print button copies selected columns into the reporta table and opens printshow.
' Every query shares the class-level cnt connection and the cmd and reader fields, so each reader
' is closed before the next command runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb.OleDbConnection
Imports Microsoft.Office.Interop.Excel.Application
Imports Microsoft.Office.Interop.Excel.Workbook
Imports Microsoft.Office.Interop.Excel.Worksheet
Imports Microsoft.Office.Interop.Excel.Range
Partial Public Class stockstatmentdatewise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills columns 27, 9, 29, 35, 30, 31 and 32 of each row with summed quantities and value,
    ''' then derives column 8 as net stock. Movement sums use the opening start and end pickers,
    ''' while the stockentry sums ignore dates.
    ''' </summary>
    Sub oppstockdatewise()

        Dim c As Integer = 0
        For c = 0 To DataGridView1itemsale.Rows.Count - 1

            ' OleDb binds ? placeholders by position and ignores the parameter name. Concatenating
            ' with "" turns an empty cell (Nothing) into an empty string, so a string is always
            ' passed instead of Nothing.
            cmd = New OleDbCommand("select sum(oppqty) from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            ' An aggregate with no GROUP BY returns one row, so the loop body runs once. A SUM
            ' over no matching rows gives DBNull, which is stored as 0.
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(27).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(27).Value = reader(0)
                End If

            Loop
            ' The reader must be closed before another command can execute on the same connection.
            reader.Close()
            cmd = New OleDbCommand("select sum(stockvalue) from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(9).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(9).Value = reader(0)
                    ' The opening value is added onto whatever txtoppvalue already holds, with Val
                    ' treating a blank box as 0. Products with a null stockvalue sum add nothing.
                    txtoppvalue.Text = Val(txtoppvalue.Text) + DataGridView1itemsale.Rows(c).Cells(9).Value

                End If
            Loop
            reader.Close()
            ' Dates are inlined as #MM-dd-yyyy# literals, the month-first form that Access date
            ' literals use, and BETWEEN includes both end dates. The product name stays a
            ' parameter.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetail where productname=? and invdate between #" & DateTimePicker1oppstart.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2oppend.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Only the paid sum decides the branch, so the row gets 0 when saleqty sums to
                ' null, even if salefree has a value.
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(29).Value = 0
                Else
                    ' Paid and free quantities both count towards stock. An empty free sum counts
                    ' as 0.
                    DataGridView1itemsale.Rows(c).Cells(29).Value = reader(0) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop
            reader.Close()

            ' This is the same paid-plus-free sum taken from the estimate purchase table. It is
            ' stored in column 35, which the net formula counts as inward.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetailest where productname=? and invdate between #" & DateTimePicker1oppstart.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2oppend.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(35).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(35).Value = reader(0) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop
            reader.Close()
            ' The credit-note sum goes to column 30 and is counted as inward in the net formula.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from creditnotedetail where productname=? and invdate between #" & DateTimePicker1oppstart.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2oppend.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(30).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(30).Value = reader(0) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop


            reader.Close()
            ' The wholesale sale sum goes to column 31 and is subtracted in the net formula.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewhosaledetail where productname=? and invdate between #" & DateTimePicker1oppstart.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2oppend.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(31).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(31).Value = reader(0) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop
            reader.Close()
            ' The debit-note sum goes to column 32 and is also subtracted.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from debitnoteentrydetail where productname=? and invdate between #" & DateTimePicker1oppstart.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2oppend.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(c).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(c).Cells(32).Value = 0
                Else
                    DataGridView1itemsale.Rows(c).Cells(32).Value = reader(0) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop

            reader.Close()
        Next

        Dim k As Integer = 0

        ' Runs after every row's sums are in place. Val treats blank or non-numeric cells as 0.
        ' Example: 27=10, 29=5, 35=2, 30=1, 31=6, 32=3 gives (10+5+2+1)-(6+3)=9 in column 8.
        For k = 0 To DataGridView1itemsale.Rows.Count - 1

            DataGridView1itemsale.Rows(k).Cells(8).Value = Val(Val(DataGridView1itemsale.Rows(k).Cells(27).Value) + Val(DataGridView1itemsale.Rows(k).Cells(29).Value) + Val(DataGridView1itemsale.Rows(k).Cells(35).Value) + Val(DataGridView1itemsale.Rows(k).Cells(30).Value)) - Val(Val(DataGridView1itemsale.Rows(k).Cells(31).Value) + Val(DataGridView1itemsale.Rows(k).Cells(32).Value))


        Next

    End Sub

    ''' <summary>
    ''' Fills the group combo with group names in alphabetical order, then leaves the combo and all
    ''' four date pickers disabled.
    ''' </summary>
    Private Sub stockstatmentdatewise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        cmd = New OleDbCommand("select groupname from productgroup order by groupname", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            cmbgroupname.Items.Add(reader(0))
        Loop
        reader.Close()
        DateTimePicker1oppstart.Enabled = False
        DateTimePicker2oppend.Enabled = False
        DateTimePicker1from.Enabled = False
        DateTimePicker1to.Enabled = False
        cmbgroupname.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Starts a new Excel instance with one workbook. The Finally block quits it whether the
        ' export succeeds or throws.
        Dim appxp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application
        Dim wbxp As Microsoft.Office.Interop.Excel._Workbook = appxp.Workbooks.Add

        Dim wsxp As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            wsxp = wbxp.ActiveSheet
            wsxp.Name = "ExportedFromDatGrid"
            Dim writeRow = 1, writeCol = 1


            'Headers for Excel
            Dim writecolheader = 0

            ' writecolheader becomes 1 if any cell in the first row is orange, and then only
            ' orange columns are exported; otherwise every column is. The first row's cell colour
            ' stands for the whole column. An empty grid makes Rows(0) throw, and the Catch shows
            ' that message.
            Dim temp As Integer = 0
            For temp = 0 To DataGridView1itemsale.Columns.Count - 1
                If DataGridView1itemsale.Rows(0).Cells(temp).Style.BackColor = Color.Orange Then
                    writecolheader = 1
                End If

            Next

            Dim temp1 As Integer = 0
            For temp1 = 0 To DataGridView1itemsale.Columns.Count - 1
                If DataGridView1itemsale.Rows(0).Cells(temp1).Style.BackColor = Color.Orange Then

                    If writeRow = 1 Then
                        wsxp.Cells(writeRow, writeCol) = DataGridView1itemsale.Columns(temp1).HeaderText
                    End If
                    writeCol = writeCol + 1
                End If
                ' This branch and the orange branch never both write for one column, because
                ' writecolheader is 0 only when no first-row cell is orange.
                If writecolheader = 0 Then

                    If writeRow = 1 Then
                        wsxp.Cells(writeRow, writeCol) = DataGridView1itemsale.Columns(temp1).HeaderText
                    End If
                    writeCol = writeCol + 1
                End If
            Next

            writeCol = 1
            writeRow = writeRow + 1

            Dim m As Integer = 0
            For m = 0 To DataGridView1itemsale.Rows.Count - 1
                Dim n As Integer = 0

                'Add Data of DataGridView1itemsale to Excel file
                For n = 0 To DataGridView1itemsale.Columns.Count - 1
                    If DataGridView1itemsale.Rows(0).Cells(n).Style.BackColor = Color.Orange Then

                        ' Comparing an Object with Nothing uses VB late-bound equality, where
                        ' Nothing also matches an empty string or a numeric zero. Those values,
                        ' like empty cells, are written as the text 0.00.
                        If DataGridView1itemsale.Rows(m).Cells(n).Value <> Nothing Then

                            wsxp.Cells(writeRow, writeCol) = DataGridView1itemsale.Rows(m).Cells(n).Value.ToString
                            writeCol = writeCol + 1
                        Else
                            wsxp.Cells(writeRow, writeCol) = "0.00"
                            writeCol = writeCol + 1
                        End If
                    End If
                    If writecolheader = 0 Then

                        If DataGridView1itemsale.Rows(m).Cells(n).Value <> Nothing Then

                            wsxp.Cells(writeRow, writeCol) = DataGridView1itemsale.Rows(m).Cells(n).Value.ToString
                            writeCol = writeCol + 1
                        Else
                            wsxp.Cells(writeRow, writeCol) = "0.00"
                            writeCol = writeCol + 1
                        End If
                    End If

                Next
                'move to next write row
                writeCol = 1
                writeRow = writeRow + 1

            Next

            ' Saves under a fixed name on the current user's Desktop. The success message appears
            ' only if SaveAs did not throw.
            wbxp.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\STOCK STATMENT(Date Wise).xlsx")
            MessageBox.Show("Export Successfull-> STOCK STATMENT(Date Wise)")
        Catch ex As Exception

            MessageBox.Show(ex.Message)

        Finally
            ' Quitting in Finally stops a hidden Excel instance from being left running after an
            ' error.
            appxp.Quit()
            wbxp = Nothing
            appxp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the contents of reporta with one row per grid row, then opens printshow. The delete
    ''' runs before the Try, so an error there is not handled by its Catch.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            Dim i As Integer = 0

            For i = 0 To DataGridView1itemsale.Rows.Count - 1


                ' Values bind by position, so the 16 AddWithValue calls must stay in the same
                ' order as the 16 ? marks. r4 and r5 receive the fixed text gstin and dlno, and
                ' r15 is not written.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19) values(?,?,?,'gstin','dlno',?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@r1", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("@r2", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("@r3", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("@r6", "" & DataGridView1itemsale.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@r7", "" & DataGridView1itemsale.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("@r8", "" & DataGridView1itemsale.Rows(i).Cells(8).Value)
                cmd.Parameters.AddWithValue("@r9", "" & DataGridView1itemsale.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("@r10", "" & DataGridView1itemsale.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("@r11", "" & DataGridView1itemsale.Rows(i).Cells(12).Value)
                cmd.Parameters.AddWithValue("@r12", "" & DataGridView1itemsale.Rows(i).Cells(13).Value)
                cmd.Parameters.AddWithValue("@r13", "" & DataGridView1itemsale.Rows(i).Cells(15).Value)
                cmd.Parameters.AddWithValue("@r14", "" & DataGridView1itemsale.Rows(i).Cells(16).Value)
                cmd.Parameters.AddWithValue("@r16", "" & DataGridView1itemsale.Rows(i).Cells(18).Value)
                ' Label32, lblpurstock and the from/to date text are the same for every row, so
                ' each reporta row carries these report-wide values.
                cmd.Parameters.AddWithValue("@r17", Label32.Text)
                cmd.Parameters.AddWithValue("@r18", lblpurstock.Text)
                cmd.Parameters.AddWithValue("@r19", DateTimePicker1from.Text & " To " & DateTimePicker1to.Text)

                cmd.ExecuteNonQuery()

            Next
            ' Tells printshow which report to show. AddOwnedForm makes it an owned form of this
            ' one, so it stays in front of this form and closes with it.
            printshow.Label1printshow.Text = "stockstatment"

            AddOwnedForm(printshow)

            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemsale.CellContentClick

    End Sub

End Class
