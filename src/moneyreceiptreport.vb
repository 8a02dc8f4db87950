''' <summary>
''' Lists money receipts from the moneyreceiptamt table in a grid, either all of them or filtered by
''' date range, receipt number or patient name, and can export that grid to a spreadsheet on the
''' desktop. Every listing handler clears the grid and refills it with the same fifteen columns, so
''' grid positions stay fixed: 0 is the receipt number, 3 the patient name and 10 the registration
''' number. Clicking a receipt's name cell shows its line items with prices in a second grid.
''' Clicking its number cell loads the receipt into the moneyreceipt form for editing. All queries
''' reuse the shared cmd, reader and cnt objects, and the reader is closed after each read loop
''' before the next query reuses it.
''' </summary>
Public Class moneyreceiptreport

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            DataGridView1registrationrpt.Rows.Clear()

            ' Dates are written month-first inside # delimiters, so the 5th of March becomes 03-05
            ' followed by the year, and BETWEEN keeps both end days. The literal 0 in the select
            ' list only fills grid column 4, which has no stored value.
            cmd = New OleDb.OleDbCommand("select recno,recdate,type,pateintname,0,recamt,disamt,balanceamt,remarks,typeof,regno,bankname,ddchcardno,adjustno,adjusttype from moneyreceiptamt where recdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by recno asc", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read() = True

                ' Values are added by position in the order of the select list, so the grid must
                ' have at least fifteen columns in that same order. The other listing handlers and
                ' the click handler rely on this layout.
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DataGridView1registrationrpt.Rows.Clear()

            ' Uses the same column list as the date filter but has no WHERE clause, so it lists
            ' every receipt in receipt-number order.
            cmd = New OleDb.OleDbCommand("select recno,recdate,type,pateintname,0,recamt,disamt,balanceamt,remarks,typeof,regno,bankname,ddchcardno,adjustno,adjusttype from moneyreceiptamt order by recno asc", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read() = True

                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the grid is requeried as each digit is typed.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select recno,recdate,type,pateintname,0,recamt,disamt,balanceamt,remarks,typeof,regno,bankname,ddchcardno,adjustno,adjusttype from moneyreceiptamt where recno=? order by recno asc", cnt)
            ' Val reads only the leading number, so "12a" searches for receipt 12. Empty or
            ' non-numeric text gives 0.
            cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            reader = cmd.ExecuteReader()
            While reader.Read() = True

                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Try
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select recno,recdate,type,pateintname,0,recamt,disamt,balanceamt,remarks,typeof,regno,bankname,ddchcardno,adjustno,adjusttype from moneyreceiptamt where pateintname like ? order by recno asc", cnt)
            ' Wrapping the text in % makes this a contains-match, so "ram" matches any name
            ' holding those letters. Empty text gives "%%", which lists every receipt that has a
            ' name.
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read() = True

                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        ' Only a click on the patient-name cell (column 3) loads the receipt's line items into
        ' DataGridView1.
        If DataGridView1registrationrpt.CurrentRow.Cells(3).Selected = True Then
            Try


                DataGridView1.Rows.Clear()


                ' The receipt's line items are the receipttype rows whose entryno equals the
                ' receipt number in column 0. Their first four fields fill the first four grid
                ' columns.
                cmd = New OleDb.OleDbCommand("select * from receipttype where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & "", cnt)
                reader = cmd.ExecuteReader()

                While reader.Read() = True

                    Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))

                End While
                reader.Close()

                ' Column 4 of each line gets a price from up to four lookups run in order, and
                ' each match overwrites the one before. The line's name is tried as a service,
                ' then a test, then a diagnostic, so the last table that matches wins. If none
                ' match, the patient-type fee stays.
                For n = 0 To DataGridView1.Rows.Count - 1
                    ' This fee query depends only on the receipt's registration number, not on the
                    ' line. Every line therefore starts with the same fee for the patient's type
                    ' before the name lookups run.
                    cmd = New OleDb.OleDbCommand("select f.feeamt from feesetup f,registration r where f.nameoffee=r.patienttype and r.regid=" & DataGridView1registrationrpt.CurrentRow.Cells(10).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read() = True
                        DataGridView1.Rows(n).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDb.OleDbCommand("select charge from servicename where servicename=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read() = True
                        DataGridView1.Rows(n).Cells(4).Value = reader(0)
                    End While
                    reader.Close()

                    cmd = New OleDb.OleDbCommand("select nettestcost from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read() = True
                        DataGridView1.Rows(n).Cells(4).Value = reader(0)
                    End While
                    reader.Close()

                    cmd = New OleDb.OleDbCommand("select diagnosticcharge from diagnosticname where diagnosticname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(n).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read() = True
                        DataGridView1.Rows(n).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' A click on the receipt-number cell opens moneyreceipt in edit mode. OK is hidden, while
        ' update and Button1 are shown.
        If DataGridView1registrationrpt.CurrentRow.Cells(0).Selected = True Then
            moneyreceipt.btnok.Hide()
            moneyreceipt.btnupdate.Show()
            moneyreceipt.Button1.Show()
            ' Appending "" turns an empty cell's Nothing into an empty string before it is
            ' assigned to the text box. Column 4 is skipped because it holds only the query's
            ' placeholder 0.
            moneyreceipt.txtrecno.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value & ""
            moneyreceipt.DateTimePicker1recdate.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ""
            moneyreceipt.cmbtype.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value & ""
            moneyreceipt.cmbname.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value & ""
            moneyreceipt.txtrecamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(5).Value & ""
            moneyreceipt.txtdisamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(6).Value & ""
            moneyreceipt.txtbalancerec.Text = DataGridView1registrationrpt.CurrentRow.Cells(7).Value & ""
            moneyreceipt.txtremarks.Text = DataGridView1registrationrpt.CurrentRow.Cells(8).Value & ""
            moneyreceipt.Label3vou.Text = DataGridView1registrationrpt.CurrentRow.Cells(9).Value & ""
            moneyreceipt.cmbregno.Text = DataGridView1registrationrpt.CurrentRow.Cells(10).Value & ""

            moneyreceipt.DataGridView1.Rows.Clear()
            ' The total box is cleared so the running sum below starts from zero. Otherwise it
            ' would add onto a previous receipt's total.
            moneyreceipt.txttotalamttest.Text = ""
            cmd = New OleDb.OleDbCommand("select * from receipttype where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value & "", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read() = True
                moneyreceipt.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                ' The sum starts from txttotalamttest, which is emptied above, so lines of 500
                ' and 300 give 800.
                moneyreceipt.txttotalamttest.Text = Val(moneyreceipt.txttotalamttest.Text) + reader(1)
            End While
            reader.Close()

            ' Making this form the owner keeps moneyreceipt above it and ties the edit form's
            ' minimising and closing to this report.
            Me.AddOwnedForm(moneyreceipt)
            moneyreceipt.Show()
        End If

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        'Creating the excel application by calling the Microsoft.Office.Interop.Excel assemblies namespace
        Dim xla As New Microsoft.Office.Interop.Excel.Application
        ' Turning alerts off lets SaveAs overwrite an existing file of the same name without a
        ' prompt.
        xla.DisplayAlerts = False
        'creating the workbook for ectual work on the application
        Dim xlWorkB As Microsoft.Office.Interop.Excel.Workbook = xla.Workbooks.Add
        Dim xlWorkS As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            xlWorkS = xlWorkB.ActiveSheet
            'giving worksheet a name
            xlWorkS.Name = "ExportedFromDatGrid"
            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1
            ' Isheader becomes 1 if any column's first-row cell has an orange back colour. In that
            ' case only orange-marked columns are exported; otherwise every column is. If the grid
            ' has no rows, Rows(0) throws and the catch below shows the message.
            Dim Isheader As Integer = 0

            'First Loop going through all columns on grid to drag header row text.
            For iCol As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                'header check start -- for excluding Entire HidenColumns (optional)
                If DataGridView1registrationrpt.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    Isheader = 1
                End If
                'header check end
            Next
            ' Writes header texts into sheet row 1. Sheet cells are 1-based, so grid column 0 goes
            ' to sheet column 1. StartCol advances only for exported columns, so the chosen
            ' columns sit side by side with no gaps.
            For iCol As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                'header check start --skipping col headers but the columns before coming to column use to support to skip that column cell rows see below loop..
                If DataGridView1registrationrpt.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then xlWorkS.Cells(StartRow, StartCol) = Me.DataGridView1registrationrpt.Columns(iCol).HeaderText
                    StartCol += 1
                End If
                If Isheader = 0 Then
                    If StartRow = 1 Then xlWorkS.Cells(StartRow, StartCol) = Me.DataGridView1registrationrpt.Columns(iCol).HeaderText
                    StartCol += 1
                End If
            Next
            StartCol = 1
            StartRow += 1
            'now looping the cells in the grid and putting it on excel
            For iRow As Integer = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                For iCol As Integer = 0 To Me.DataGridView1registrationrpt.Columns.Count - 1
                    'header check start --
                    If DataGridView1registrationrpt.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                        'adding check cell for null value so if null then set zero instaed nothing..
                        If Not IsDBNull(DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value) AndAlso DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value <> Nothing Then
                            ' A DBNull cell, or one equal to Nothing under VB's loose comparison
                            ' (such as an empty string), is written as 0.00 instead of being left
                            ' blank.
                            xlWorkS.Cells(StartRow, StartCol) = Me.DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value.ToString()
                            StartCol += 1
                        Else
                            xlWorkS.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If Isheader = 0 Then
                        'adding check cell for null value so if null then set zero instaed nothing..
                        If Not IsDBNull(DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value) AndAlso DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value <> Nothing Then
                            xlWorkS.Cells(StartRow, StartCol) = Me.DataGridView1registrationrpt.Rows(iRow).Cells(iCol).Value.ToString()
                            StartCol += 1
                        Else
                            xlWorkS.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                Next
                StartCol = 1
                StartRow += 1
            Next
            ' The workbook always goes to the same file name on the current user's desktop, so
            ' each export replaces the last one.
            xlWorkB.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\UltraSound_Receipt_Report.xlsx")
            MessageBox.Show("Export Successfull-> UltraSound Receipt RReport")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after success or failure. The workbook is closed without saving again and the
            ' spreadsheet application is shut down, so no background copy is left running.
            xlWorkB.Close(False)
            xla.Quit()
            xlWorkB = Nothing
            xla = Nothing
        End Try

    End Sub
End Class
