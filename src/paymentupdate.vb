' Lists income/expense entries from the incomeexp table in a grid and keeps running totals:
' incomeamt is summed into txtcramt and expamt into txtdramt. On load it shows entries dated on
' the homepage date. The user can then search by bill number or by a date range, optionally
' narrowed to one entry type. Grid keys delete an entry, open it in paymentreceipt for update, or
' pass it to billcancelsetup. Every query reuses the shared cmd, reader and cnt, so each loop
' closes reader before the next command runs on the same connection.
Imports System.Data.OleDb
Public Class paymentupdate

    Private Sub saleupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ComboBox1 stays hidden until F3 is pressed in the grid, and Button1 stays hidden until
        ' Enter is pressed in TextBox1 with text in it.
        ComboBox1.Hide()
        Button1.Hide()

        TextBox1.Select()
        Try

            ' Totals start at zero and are rebuilt row by row, so they always match what the grid
            ' shows after a query.
            txtcramt.Text = 0
            txtdramt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()

            ' Start and end are the same day, so only that day's entries are fetched. Dates go
            ' into the SQL as #-delimited literals in month-day-year order, and only rows with
            ' ascno 1 are included.
            cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,accountname,entrytype from incomeexp where ascno=" & 1 & " and dateentry between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by billno asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                ' Val of the current text plus the column value gives a running sum. For example,
                ' income amounts of 100 and 250 take txtcramt from 0 to 100 to 350.
                txtcramt.Text = Val(txtcramt.Text) + reader(2)
                txtdramt.Text = Val(txtdramt.Text) + reader(3)
            End While


            reader.Close()
            ' Deleting before inserting keeps a single 'receiptupdate' row in recentfilereport
            ' however often the form is opened.
            cmd = New OleDbCommand("delete from recentfilereport where filename='receiptupdate'", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into recentfilereport values('receiptupdate' )", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        ' Enter on an empty box moves to the date range search. With text in the box, Enter
        ' reveals Button1 so a bill-number search can run.
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()

            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' "ALL" filters by ascno 1 and the date range. Any other text filters by entrytype and the
        ' date range, with no ascno condition.
        If ComboBox1.Text = "ALL" Then
            Try

                txtcramt.Text = 0
                txtdramt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,accountname,entrytype from incomeexp where  ascno=" & 1 & " and dateentry between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by billno asc", cnt)
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    txtcramt.Text = Val(txtcramt.Text) + reader(2)
                    txtdramt.Text = Val(txtdramt.Text) + reader(3)
                End While


                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else

            Try

                txtcramt.Text = 0
                txtdramt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' The entry type is bound as the positional ? parameter, while the dates are
                ' concatenated into the SQL as literals.
                cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,accountname,entrytype from incomeexp where entrytype=? and dateentry between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by billno asc", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    txtcramt.Text = Val(txtcramt.Text) + reader(2)
                    txtdramt.Text = Val(txtdramt.Text) + reader(3)
                End While


                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' Resets every row to white with gray text, which clears any highlight left by CellClick
        ' or KeyUp on the earlier result.
        Dim j As Integer = 0
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.White
            DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.Gray
        Next

        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            txtcramt.Text = 0
            txtdramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' Looks up rows whose billno equals TextBox1's text, within ascno 1. Several rows with
            ' the same billno are all listed and summed.
            cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,accountname,entrytype from incomeexp where  ascno=" & 1 & " and billno=? order by billno asc", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                txtcramt.Text = Val(txtcramt.Text) + reader(2)
                txtdramt.Text = Val(txtdramt.Text) + reader(3)
            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()


    End Sub


    ''' <summary>
    ''' Highlights every row that has any of its six cells selected (gray background, white text)
    ''' and repaints all other rows white with black text.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick


        Dim j As Integer = 0
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If DataGridView1registrationrpt.Rows(j).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(1).Selected = True Or
            DataGridView1registrationrpt.Rows(j).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(3).Selected = True Or
            DataGridView1registrationrpt.Rows(j).Cells(4).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(5).Selected = True Then
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Delete, Enter and F4 all read CurrentRow, so they stop here when no row is current. F3
        ' and Escape do not need a row.
        If DataGridView1registrationrpt.CurrentRow Is Nothing AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.F4) Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Delete Then
            ' Column 5 holds entrytype. Entries marked Cancel(Rec) or Cancel(Vou) cannot be
            ' deleted or opened.
            If DataGridView1registrationrpt.CurrentRow.Cells(5).Value = "Cancel(Rec)" Then
                MsgBox("Sorry Entry Cancel So No Any Action")
                Exit Sub
            End If

            If DataGridView1registrationrpt.CurrentRow.Cells(5).Value = "Cancel(Vou)" Then
                MsgBox("Sorry Entry Cancel So No Any Action")
                Exit Sub
            End If

            If MsgBox("DO YOU WANT TO DELETE ENTRY NO : " & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " ", vbYesNo + vbInformation) = vbYes Then
                ' The row's income and expense are taken off the totals before the row is removed.
                ' For example, txtcramt 350 minus a row income of 100 leaves 250.
                txtcramt.Text = Val(txtcramt.Text) - Val(DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                txtdramt.Text = Val(txtdramt.Text) - Val(DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
                ' The delete matches on billno alone, so every incomeexp row with that bill number
                ' is removed, not only the one in the grid.
                cmd = New OleDbCommand("delete from incomeexp where billno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                cmd.ExecuteNonQuery()
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            End If
        End If
        If e.KeyCode = Keys.F3 Then
            ' Reveals the entry-type selector set to "ALL". The next Button2 search uses whatever
            ' it then holds.
            ComboBox1.Show()
            ComboBox1.Text = "ALL"
            ComboBox1.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1end.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If DataGridView1registrationrpt.CurrentRow.Cells(5).Value = "Cancel(Rec)" Then
                MsgBox("Sorry Entry Cancel So No Any Action")
                Exit Sub
            End If
            If DataGridView1registrationrpt.CurrentRow.Cells(5).Value = "Cancel(Vou)" Then
                MsgBox("Sorry Entry Cancel So No Any Action")
                Exit Sub
            End If
            Try
                ' Making paymentreceipt an owned form keeps it tied to this form. Its amount
                ' fields are zeroed and Button1 is swapped for Button2 and Button3 so it opens in
                ' update mode.
                Me.AddOwnedForm(paymentreceipt)
                paymentreceipt.Show()

                paymentreceipt.txtcramt1.Text = 0
                paymentreceipt.txtcramt2.Text = 0
                paymentreceipt.txtdramt1.Text = 0
                paymentreceipt.txtdramt2.Text = 0
                paymentreceipt.txtcramt3.Text = 0
                paymentreceipt.txtdramt3.Text = 0
                paymentreceipt.TextBox3.Text = 0
                paymentreceipt.TextBox4.Text = 0


                paymentreceipt.TextBox1.Text = " "
                paymentreceipt.txtremarks.Text = ""
                paymentreceipt.Button1.Hide()
                paymentreceipt.Button2.Show()

                paymentreceipt.Button3.Show()
                paymentreceipt.GroupBox6.Show()

                Dim ds = New DataSet()
                Dim sc As String


                Dim da As OleDbDataAdapter
                Dim cb As OleDbCommandBuilder


                ' Reloads the whole incomeexp row by bill number, because the grid only holds six
                ' columns.
                sc = "select * from incomeexp where billno=?"
                da = New OleDbDataAdapter(sc, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                cb = New OleDbCommandBuilder(da)


                da.Fill(ds, "incomeexp")

                ' Fields are read by ordinal (0, 1, 3, 9, 10, 11) from select *, so they depend on
                ' the table's column order. When no row matches, Rows(0) throws and the Catch
                ' shows the message.
                paymentreceipt.cmbentryno.Text = ds.Tables(0).Rows(0).Item(0)

                paymentreceipt.DateTimePicker1depa.Text = ds.Tables(0).Rows(0).Item(1)

                paymentreceipt.txtremarks.Text = ds.Tables(0).Rows(0).Item(3)


                paymentreceipt.DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(9)

                paymentreceipt.cmbpersonname.Text = ds.Tables(0).Rows(0).Item(10)

                paymentreceipt.Label17.Text = "UPDATE"

                paymentreceipt.txtregbillno.Text = ds.Tables(0).Rows(0).Item(11)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        If e.KeyCode = Keys.F4 Then
            ' Passes the current row's entry type, bill number, account name and income amount to
            ' billcancelsetup, along with an opening type of RECEIPT.
            Me.AddOwnedForm(billcancelsetup)
            billcancelsetup.Show()

            billcancelsetup.lblentrytype.Text = DataGridView1registrationrpt.CurrentRow.Cells(5).Value
            billcancelsetup.lblbillno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            billcancelsetup.lblaccountname.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            billcancelsetup.lblbillamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            billcancelsetup.lblopenbilltype.Text = "RECEIPT"
        End If

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves forward to the end date. Escape goes back to the bill-number box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        ' Enter moves to the search button. Escape returns to the start date, giving a focus chain
        ' of TextBox1, start date, end date, Button2.
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1start.Select()

        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook through Office interop. Row 1 of the sheet holds
    ''' the headers and each grid row follows from row 2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim exapp As New Microsoft.Office.Interop.Excel.Application
        Dim exbook As Microsoft.Office.Interop.Excel._Workbook
        Dim exsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        exbook = exapp.Workbooks.Add

        Try

            exsheet = exbook.ActiveSheet
            exsheet.Name = "ExportedFromDatGrid"
            Dim r As Integer = 1
            Dim c As Integer = 1
            Dim i As Integer
            Dim j As Integer
            Dim Colindex As Integer = 0
            Dim colno As Integer
            ' Colindex becomes 1 if any cell in grid row 0 has an orange style background. In that
            ' case only orange-marked columns are exported, otherwise all columns are. The two
            ' branches below exclude each other, so each column is written at most once. When the
            ' grid has no row 0, this lookup throws and the Catch reports it.
            For colno = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(colno).Style.BackColor = Color.Orange Then
                    Colindex = 1
                End If
            Next

            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then

                    If r = 1 Then
                        exsheet.Cells(r, c) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    ' c counts Excel columns separately from i, so skipped grid columns leave no
                    ' gaps. For example, with only grid columns 2 and 4 orange, they land in sheet
                    ' columns 1 and 2.
                    c = c + 1

                End If

                If Colindex = 0 Then
                    If r = 1 Then
                        exsheet.Cells(r, c) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    c = c + 1
                End If

            Next
            ' Sheet column numbering restarts at 1 for each data row.
            c = 1
            r = r + 1
            For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For i = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        ' Cells whose value compares equal to Nothing are written as "0.00", so
                        ' every exported row keeps the same number of columns.
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            exsheet.Cells(r, c) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            c = c + 1
                        Else
                            exsheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If
                    If Colindex = 0 Then
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            exsheet.Cells(r, c) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            c = c + 1
                        Else
                            exsheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If
                Next
                c = 1
                r = r + 1
            Next
            ' With alerts off, SaveAs overwrites an existing PAYMENT_REPORT.xlsx on the desktop
            ' without asking.
            exapp.DisplayAlerts = False
            exbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PAYMENT_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PAYMENT REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after success or failure alike. The workbook is closed without saving again and
            ' Excel is quit so no hidden instance is left running.
            exbook.Close(False)
            exapp.Quit()
            exbook = Nothing
            exapp = Nothing
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Closes the form. Escape in TextBox1 does the same.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the CellClick highlighting after each key release, so moving with arrow keys moves
    ''' the highlight too.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        Dim j As Integer = 0
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(j).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(1).Selected = True Or
             DataGridView1registrationrpt.Rows(j).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(3).Selected = True Or
             DataGridView1registrationrpt.Rows(j).Cells(4).Selected = True Or DataGridView1registrationrpt.Rows(j).Cells(5).Selected = True Then
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(j).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ' Opens the dropdown as soon as the selector gets focus, so a type can be picked with the
        ' keyboard right after F3.
        ComboBox1.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Enter returns to the start date, so the search is rerun through the date fields and
            ' Button2 with the chosen type.
            DateTimePicker1start.Select()

        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
