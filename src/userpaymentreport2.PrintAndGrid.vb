' Builds a user payment report from the form's grids in three ways: it copies the main grid into
' the reporta table before opening printshow, it lists one user's registrations in a second grid,
' and it exports the main grid to an Excel workbook on the desktop. The handlers share the
' form-level cnt, cmd and reader objects, and none of them opens cnt. The mouse and keyboard
' handlers run the same query, so both ways of selecting a cell fill the same detail grid.
Imports System.Data.OleDb
Partial Public Class userpaymentreport2
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing reporta first means it holds only the rows from this print run.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i As Integer
        For i = 0 To DataGridView1all.Rows.Count - 1
            ' There are sixteen target columns but only fifteen placeholders, because r60 gets the
            ' 1-based row number concatenated in, so grid row 0 is stored as 1. OleDb binds ? by
            ' position, so the parameters must be added in r1 to r16 order.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & i + 1 & ")", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            ' The two company header values plus these thirteen cells fill the fifteen
            ' placeholders, skipping grid columns 1, 11, 12 and 13. Prefixing "" turns a Nothing
            ' cell into an empty string.
            For Each col As Integer In New Integer() {0, 2, 3, 4, 5, 6, 7, 8, 9, 10, 14, 15, 16}
                cmd.Parameters.AddWithValue("?", "" & DataGridView1all.Rows(i).Cells(col).Value)
            Next

            cmd.ExecuteNonQuery()
        Next
        ' The report key is set on printshow's label before the form is shown.
        printshow.Label1printshow.Text = "incomeexpuserreport"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub datagrideview1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrideview1.CellContentClick
        ' The detail grid appears only when the selected cell is in the third column. Selecting
        ' any other cell hides it.
        If datagrideview1.CurrentRow.Cells(2).Selected = True Then
            DataGridView2user.Show()
            DataGridView2user.Rows.Clear()
            ' The dates become MM-dd-yyyy literals inside # delimiters, and BETWEEN includes both
            ' end dates. The username is bound as a parameter. regid is selected twice, so it
            ' fills two grid columns.
            cmd = New OleDb.OleDbCommand("select username,regdate,namepatient,regid,regid,paidfee,cashreceive,otherreceive,othertype from registration where username=? and regdate between #" & Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.CurrentRow.Cells(0).Value)

            reader = cmd.ExecuteReader
            While reader.Read
                ' The second column is the fixed text "Registration". The last column joins
                ' otherreceive and othertype, for example "50(card)".
                DataGridView2user.Rows.Add(reader(0), "Registration", reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7) & "(" & reader(8) & ")")
            End While
            reader.Close()
        Else
            DataGridView2user.Hide()
        End If
    End Sub

    Private Sub datagrideview1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datagrideview1.KeyUp
        ' This repeats the click logic so that moving between cells with the keyboard also
        ' refreshes or hides the detail grid.
        If datagrideview1.CurrentRow.Cells(2).Selected = True Then
            DataGridView2user.Show()
            DataGridView2user.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select username,regdate,namepatient,regid,regid,paidfee,cashreceive,otherreceive,othertype from registration where username=? and regdate between #" & Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.CurrentRow.Cells(0).Value)

            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2user.Rows.Add(reader(0), "Registration", reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7) & "(" & reader(8) & ")")
            End While
            reader.Close()
        Else
            DataGridView2user.Hide()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        dailyreportall()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ExcelApp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim ExcelBook As Microsoft.Office.Interop.Excel._Workbook = ExcelApp.Workbooks.Add
        Dim ExcelSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            ExcelSheet = ExcelBook.ActiveSheet()
            ExcelSheet.Name = "ExportedFromDatGrid"

            Dim Startrow As Integer = 1
            Dim startcol As Integer = 1
            Dim ctrl_row As Integer = 0
            Dim ctrl_col As Integer = 0

            ' If any cell in the first grid row has an orange back colour, only orange columns are
            ' exported. Otherwise all columns are exported.
            For ctrl_col = 0 To DataGridView1all.Columns.Count - 1
                ' ctrl_row becomes 1 if any cell in the first row is orange. This switches the
                ' export from all columns to orange columns only.
                If DataGridView1all.Rows(0).Cells(ctrl_col).Style.BackColor = Color.Orange Then
                    ctrl_row = 1

                End If

            Next

            ' For each column exactly one branch adds a header. If ctrl_row is 1, only orange
            ' columns qualify. If ctrl_row is 0, no column is orange, so every column's header is
            ' written.
            For ctrl_col = 0 To DataGridView1all.Columns.Count - 1
                If DataGridView1all.Rows(0).Cells(ctrl_col).Style.BackColor = Color.Orange Then
                    If Startrow = 1 Then
                        ExcelSheet.Cells(Startrow, startcol) = DataGridView1all.Columns(ctrl_col).HeaderText
                    End If
                    startcol = startcol + 1
                End If

                If ctrl_row = 0 Then
                    If Startrow = 1 Then
                        ExcelSheet.Cells(Startrow, startcol) = DataGridView1all.Columns(ctrl_col).HeaderText
                    End If
                    startcol = startcol + 1

                End If


            Next
            startcol = 1
            Startrow = Startrow + 1

            ' The first grid row's colours decide which columns are exported for every row. The
            ' header takes sheet row 1, so data starts at sheet row 2.
            For row As Integer = 0 To DataGridView1all.Rows.Count - 1
                For col As Integer = 0 To DataGridView1all.Columns.Count - 1
                    If DataGridView1all.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                        ' A cell whose value is Nothing is written as "0.00" instead of being left
                        ' blank.
                        If DataGridView1all.Rows(row).Cells(col).Value <> Nothing Then
                            ExcelSheet.Cells(Startrow, startcol) = DataGridView1all.Rows(row).Cells(col).Value.ToString
                            startcol = startcol + 1

                        Else
                            ExcelSheet.Cells(Startrow, startcol) = "0.00"
                            startcol = startcol + 1

                        End If
                    End If

                    If ctrl_row = 0 Then
                        If DataGridView1all.Rows(row).Cells(col).Value <> Nothing Then
                            ExcelSheet.Cells(Startrow, startcol) = DataGridView1all.Rows(row).Cells(col).Value.ToString
                            startcol = startcol + 1

                        Else
                            ExcelSheet.Cells(Startrow, startcol) = "0.00"
                            startcol = startcol + 1

                        End If
                    End If

                Next
                ' The column counter resets so that each grid row starts again at sheet column 1.
                startcol = 1
                Startrow = Startrow + 1
            Next


            ' The workbook is always saved under the same fixed name on the current user's
            ' desktop.
            ExcelBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\USER_PAYMENT_REPORT.xlsx")

            MessageBox.Show("Export Successfull-> USER PAYMENT REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally quits Excel whether the export succeeded or threw an error.
            ExcelApp.Quit()
            ExcelBook = Nothing
            ExcelApp = Nothing
        End Try

    End Sub
End Class
