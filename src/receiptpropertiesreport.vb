''' <summary>
''' Builds a receipts-and-payments report for one party or for all parties over the range chosen in
''' DateTimePicker1 and DateTimePicker2. Button7 first calls amtopening to set txtopening from the
''' receipts minus vouchers dated before the range. It then fills datagrideview1 with receipt,
''' voucher and journal rows in one 13-cell layout: cell 3 holds amounts received, cell 4 amounts
''' paid, and cell 12 a type tag that the cell-click handler uses to choose a detail form. Button1
''' exports the grid to an Excel workbook on the desktop, and Button3 copies it into the reporta
''' table for printshow. All queries share connection.cmd and connection.reader, so each reader is
''' closed before the next command runs.
''' </summary>
Public Class receiptpropertiesreport

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The workbook is built through Excel interop; Finally quits Excel whether the save
        ' succeeds or fails.
        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim book As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            sheet = book.ActiveSheet
            sheet.Name = "ExportedFromDatGrid"
            Dim dc As Integer = 1
            Dim dr As Integer = 1
            Dim invisible_cols As Integer = 0
            Dim colmn As Integer
            Dim row As Integer
            ' If any first-row cell is orange, only the orange columns are exported; otherwise
            ' every column is. Because an orange cell sets invisible_cols to 1, the two branches
            ' below never both write for the same column.
            For colmn = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(colmn).Style.BackColor = Color.Orange Then
                    invisible_cols = 1
                End If
            Next
            ' Headers go to sheet row 1. For example, with five grid columns where columns 1 and 3
            ' are orange in the first row, sheet columns 1 and 2 get the headers of grid columns 1
            ' and 3.
            For coly = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(coly).Style.BackColor = Color.Orange Then
                    If dr = 1 Then
                        sheet.Cells(dr, dc) = datagrideview1.Columns(coly).HeaderText

                    End If
                    dc = dc + 1
                End If
                If invisible_cols = 0 Then
                    If dr = 1 Then
                        sheet.Cells(dr, dc) = datagrideview1.Columns(coly).HeaderText
                    End If
                    dc = dc + 1
                End If
            Next
            ' Data starts on sheet row 2, and dc restarts at 1 for each grid row so the cells line
            ' up under the headers.
            dc = 1
            dr = dr + 1
            For row = 0 To datagrideview1.Rows.Count - 1
                For col = 0 To datagrideview1.Columns.Count - 1
                    ' Column selection always tests the first grid row's colour, not the current
                    ' row's, so every exported row has the same columns.
                    If datagrideview1.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                        If datagrideview1.Rows(row).Cells(col).Value <> Nothing Then
                            sheet.Cells(dr, dc) = datagrideview1.Rows(row).Cells(col).Value.ToString
                            dc = dc + 1
                        Else
                            ' An empty cell is written as the text 0.00 so the exported column has
                            ' no gaps.
                            sheet.Cells(dr, dc) = "0.00"
                            dc = dc + 1
                        End If
                    End If
                    If invisible_cols = 0 Then
                        If datagrideview1.Rows(row).Cells(col).Value <> Nothing Then
                            sheet.Cells(dr, dc) = datagrideview1.Rows(row).Cells(col).Value.ToString
                            dc = dc + 1
                        Else
                            sheet.Cells(dr, dc) = "0.00"
                            dc = dc + 1
                        End If
                    End If

                Next
                dc = 1
                dr = dr + 1
            Next
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "RECEIPT_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> " & "RECEIPT REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            app.Quit()
            book = Nothing
            app = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The party list comes from accountnameentry in name order. The ALL branch in Button7 and
    ''' amtopening runs only when the combo text is exactly ALL.
    ''' </summary>
    Private Sub receiptpropertiesreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = True
        GroupBox1.Hide()
        connection.cmd = New OleDb.OleDbCommand("select accname from accountnameentry order by accname asc", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            cmbparty.Items.Add(connection.reader(0))

        Loop
        connection.reader.Close()


    End Sub

    ''' <summary>
    ''' totalrec and totvou are zeroed on each Button7 click. totvou collects voucher expamount only
    ''' in the ALL branch.
    ''' </summary>
    Dim totalrec As Decimal
    Dim totvou As Decimal
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Try
            totalrec = 0
            totvou = 0

            txtclosing.Text = 0

            txtreceiveamt.Text = 0


            txtvoucheramt.Text = 0

            ' The opening period's rows that amtopening reads only make txtopening, so the Clear
            ' below takes them out of the grid before the chosen range is listed.
            amtopening()
            datagrideview1.Rows.Clear()
            If cmbparty.Text = "ALL" Then
                ' Receipt rows supply all 13 cells from the query. The literal 0 fills cell 4, so
                ' receipts add only to the received total.
                connection.cmd = New OleDb.OleDbCommand("select recno,recdate,pateintname,recamt,0,type,bankname,ddchcardno,remarks,adjustno,cashpay,otherpay,typeof from moneyreceiptamt where recdate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by recdate asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))

                Loop

                connection.reader.Close()

                ' Vouchers fill only the debit column; the credit column is the literal 0. The
                ' last three cells are fixed, 0, 0 and "VOU", so the row matches the 13-column
                ' grid.
                connection.cmd = New OleDb.OleDbCommand("select entryno,entrydate,accountname,0,expamount,paymenttype,paymenttype,chddno,remarks,username from voucherhospital where entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), 0, 0, "VOU")
                    totvou = totvou + connection.reader(4)
                Loop

                connection.reader.Close()
                ' Journal rows put cramt in cell 3 and dramt in cell 4, so they add to both
                ' totals. The last three cells are fixed as 0, 0 and JNR.
                connection.cmd = New OleDb.OleDbCommand("select billno,dateentry,accountname,cramt,dramt,type,mode,chno,remarks,billadj from journalentry where dateentry between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by dateentry asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), 0, 0, "JNR")

                Loop

                connection.reader.Close()
            Else
                ' With a party chosen, the same three sources are filtered by name through one
                ' positional parameter each. The date bounds are built into the SQL text.
                connection.cmd = New OleDb.OleDbCommand("select recno,recdate,pateintname,recamt,0,type,bankname,ddchcardno,remarks,adjustno,cashpay,otherpay,typeof from moneyreceiptamt where pateintname=? and recdate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by recdate asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbparty.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))

                Loop

                connection.reader.Close()

                connection.cmd = New OleDb.OleDbCommand("select entryno,entrydate,accountname,0,expamount,paymenttype,paymenttype,chddno,remarks,username from voucherhospital where accountname=? and entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbparty.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), 0, 0, "VOU")

                Loop

                connection.reader.Close()
                connection.cmd = New OleDb.OleDbCommand("select billno,dateentry,accountname,cramt,dramt,type,mode,chno,remarks,billadj from journalentry where accountname=? and dateentry between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by dateentry asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbparty.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), 0, 0, "JNR")
                Loop

                connection.reader.Close()

            End If

            ' Each date cell is turned back into a Date. The column then shows dd/MM/yyyy, and the
            ' sort compares dates, not text.
            datagrideview1.Columns(1).DefaultCellStyle.Format = "dd/MM/yyyy"
            Dim arr As String
            Dim aa As Date
            For i = 0 To datagrideview1.Rows.Count - 1

                arr = datagrideview1.Rows(i).Cells(1).Value
                ' Date.Parse reads the cell's string form under the current culture. A value that
                ' does not parse sends control to the Catch.
                aa = Date.Parse(arr)
                datagrideview1.Rows(i).Cells(1).Value = aa
            Next
            datagrideview1.Sort(Column2, System.ComponentModel.ListSortDirection.Ascending)
            ' The totals are running sums kept as text and read back with Val. For example, rows
            ' with 500 and 250 in cell 3 leave txtreceiveamt at 750. A non-numeric cell adds 0.
            For i = 0 To datagrideview1.Rows.Count - 1
                txtreceiveamt.Text = Val(txtreceiveamt.Text) + Val(datagrideview1.Rows(i).Cells(3).Value)


                txtvoucheramt.Text = Val(txtvoucheramt.Text) + Val(datagrideview1.Rows(i).Cells(4).Value)

            Next
        Catch ex As Exception
            ' Closing any reader left open lets later commands on the shared connection open a new
            ' one.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' The group boxes switch even after an error, so GroupBox1 shows whatever rows were
        ' loaded. LinkLabel1 brings GroupBox3 back.
        GroupBox1.Show()
        GroupBox3.Hide()
    End Sub



    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox3.Show()
    End Sub
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrideview1.CellContentClick
        ' Only a click that leaves cell 11 of the current row selected opens a detail form. The
        ' tag in cell 12 then chooses the form, and cell 0 gives its entry number.
        If datagrideview1.CurrentRow.Cells(11).Selected Then

            ' A receipt opens only if CheckBox1 is ticked, its paid cell is 0 and its tag is MRT.
            ' Receipt tags come from the typeof field, so other receipt tags open nothing.
            If CheckBox1.Checked = True And datagrideview1.CurrentRow.Cells(4).Value = 0 And datagrideview1.CurrentRow.Cells(12).Value = "MRT" Then
                Dim receiptproperties As New receiptproperties()

                ' Owned forms are minimised and closed together with this report. The entry number
                ' is filled in after Show.
                Me.AddOwnedForm(receiptproperties)

                receiptproperties.Show()
                receiptproperties.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value
            End If
            If CheckBox1.Checked = True And datagrideview1.CurrentRow.Cells(12).Value = "VOU" Then
                Dim voucherproperties As New voucherproperties()

                Me.AddOwnedForm(voucherproperties)

                voucherproperties.Show()
                voucherproperties.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value
            End If
            ' Journal rows open their form whether or not CheckBox1 is ticked.
            If datagrideview1.CurrentRow.Cells(12).Value = "JNR" Then
                Dim journalentryproperties As New journalentryproperties()

                Me.AddOwnedForm(journalentryproperties)

                journalentryproperties.Show()
                journalentryproperties.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value
            End If

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
' After each removal the GoTo starts the scan again with the new row count, so every Total : row
' is dropped without skipping the row that moves into the removed index.
OUT:    For i As Integer = 0 To datagrideview1.Rows.Count - 1
            If datagrideview1.Rows(i).Cells(2).Value = "Total :" Then
                datagrideview1.Rows.RemoveAt(i)
                GoTo OUT
            End If
        Next

        printshow.Label1printshow.Text = "incomeexp"
        ' reporta is emptied first, so it holds only the current grid when printshow reads it.
        connection.cmd = New OleDb.OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        For i As Integer = 0 To datagrideview1.Rows.Count - 1

            ' Each grid row becomes one reporta row. r1 to r3 take propertiesdeal's labels, r4 to
            ' r10 take date, number, cell 6, name, received, paid and remarks, and r60 takes a
            ' 1-based sequence that keeps the grid order.
            connection.cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r60) values(?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", propertiesdeal.Label1.Text)
            connection.cmd.Parameters.AddWithValue("?", propertiesdeal.Label2.Text)
            connection.cmd.Parameters.AddWithValue("?", propertiesdeal.Label3.Text)
            ' Joining with an empty string turns a Nothing cell into empty text before it becomes
            ' a parameter.
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(1).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(0).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(6).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(2).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(3).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(4).Value & "")
            connection.cmd.Parameters.AddWithValue("?", datagrideview1.Rows(i).Cells(8).Value & "")
            connection.cmd.Parameters.AddWithValue("?", i + 1)

            connection.cmd.ExecuteNonQuery()

        Next

        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub
    ''' <summary>
    ''' The opening balance covers everything from four years before accountwork's start date up to
    ''' the day before DateTimePicker1. Journal entries are not counted.
    ''' </summary>
    Sub amtopening()
        Dim plusamt As Decimal = 0
        Dim plusamt1 As Decimal = 0
        txtopening.Text = 0
        DateTimePicker4.Text = accountwork.DateTimePicker1start.Text
        ' The first assignment copies accountwork's start date, and the second moves it back four
        ' years.
        DateTimePicker4.Text = DateTimePicker4.Value.AddYears(-4)

        ' DateTimePicker3 ends the opening period one day before the report range, so no entry is
        ' counted in both the opening and the range.
        DateTimePicker3.Text = DateTimePicker1.Value.AddDays(-1)
        ' The party filter and its parameter are added only when a party is chosen, so the
        ' placeholder count always matches the parameter count.
        connection.cmd = New OleDb.OleDbCommand("select entryno,entrydate,accountname,0,expamount,paymenttype,paymenttype,chddno,remarks,username from voucherhospital where " & If(cmbparty.Text = "ALL", "", "accountname=? and ") & "entrydate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", connection.cnt)
        If cmbparty.Text <> "ALL" Then connection.cmd.Parameters.AddWithValue("?", cmbparty.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read

            datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), "Edit")
            plusamt1 = plusamt1 + connection.reader(4)
        Loop

        connection.reader.Close()
        connection.cmd = New OleDb.OleDbCommand("select recno,recdate,pateintname,recamt,0,type,bankname,ddchcardno,remarks,adjustno from moneyreceiptamt where " & If(cmbparty.Text = "ALL", "", "pateintname=? and ") & "recdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# order by recdate asc", connection.cnt)
        If cmbparty.Text <> "ALL" Then connection.cmd.Parameters.AddWithValue("?", cmbparty.Text)
        ' These rows are added before Next clears the grid for the chosen range, so they are not
        ' listed, printed or counted in the receive or voucher totals.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read

            datagrideview1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), "Edit")
            ' plusamt sums receipt amounts and plusamt1 sums voucher expenses. For example,
            ' receipts of 1200 and vouchers of 450 give an opening of 750, and a negative result
            ' means more was paid than received.
            plusamt = plusamt + connection.reader(3)
        Loop
        connection.reader.Close()
        txtopening.Text = plusamt - plusamt1
    End Sub

End Class
