''' <summary>
''' Lists appointment records from the appointmententry table in a grid, and lets the user narrow,
''' edit, delete, export and print them. Every query uses the shared cmd, reader and cnt objects and
''' refills the grid in one fixed layout: grid columns 0 to 7 hold record fields 1 to 8, and grid
''' column 8 holds field 0, the serialno key that the delete and edit paths read back. Pressing
''' Enter moves focus through account name, mobile, from-date, to-date and the search button. In the
''' grid, the Delete, Escape and Enter keys act on the current row. Export writes the grid to an
''' Excel workbook, and printing first copies the grid into the reporta table and then shows the
''' print form.
''' </summary>
Public Class appoimentreport

    Private Sub appoimentreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The grid is cleared first so reopening the form never appends a second copy of the
            ' rows; the query below loads every appointment with no filter.
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select * from appointmententry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Field 0 is added last, into grid column 8, which the delete and edit code reads
                ' as the record key.
                DataGridView1registrationrpt.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            End While
            ' Closing the reader lets the next handler open its own reader through the same shared
            ' command and connection.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtaccountnameexid.Select()
    End Sub

    Private Sub txtaccountnameexid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountnameexid.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        ' On Enter, a blank entry skips to the mobile box and tints this box AliceBlue and the
        ' next one LightGray as a cue; any other text sends focus to the grid, which is already
        ' filtered.
        If e.KeyCode = Keys.Enter Then
            ' Only empty text or exactly one space counts as blank; two spaces are treated as text
            ' and go to the grid.
            If txtaccountnameexid.Text = "" Or txtaccountnameexid.Text = " " Then
                txtaccountnameexid.BackColor = Color.AliceBlue
                txtmobedit.BackColor = Color.LightGray
                txtmobedit.Select()
            Else
                DataGridView1registrationrpt.Select()
            End If
        End If
    End Sub

    Private Sub txtaccountnameexid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.TextChanged
        Try
            DataGridView1registrationrpt.Rows.Clear()
            ' This runs on every keystroke and re-queries with the text wrapped in % wildcards, so
            ' typing ab matches any account name containing ab anywhere; an empty box gives the
            ' pattern %%, which matches every non-null name.
            cmd = New OleDb.OleDbCommand("select * from appointmententry where accountname like ?", cnt)
            ' The text is bound as a positional ? parameter rather than joined into the SQL, so a
            ' quote in a name does not break the statement.
            cmd.Parameters.AddWithValue("?", "%" & txtaccountnameexid.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub txtmobedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' This follows the same blank rule as the account box: a blank entry moves on to the
            ' from-date picker, and anything else goes to the grid. This box's text is not used in
            ' any query here.
            If txtmobedit.Text = "" Or txtmobedit.Text = " " Then
                txtmobedit.BackColor = Color.AliceBlue
                DATETIMEPIKER1testbooking.BackColor = Color.LightGray
                DATETIMEPIKER1testbooking.Select()
            Else
                DataGridView1registrationrpt.Select()
            End If
        End If
    End Sub

    Private Sub txtmobedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobedit.TextChanged

    End Sub


    Private Sub DATETIMEPIKER1testbooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKER1testbooking.KeyDown
        ' Enter steps from the from-date picker to the to-date picker, and Enter there steps to
        ' the search button, which completes the keyboard chain.
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1.Select()
        End If
    End Sub

    Private Sub DATETIMEPIKER1testbooking_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKER1testbooking.TextChanged

    End Sub

    Private Sub DATETIMEPIKER1testbooking_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKER1testbooking.ValueChanged

    End Sub


    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim XYZ As Integer = 0
        ' Every row is repainted: a row turns gray with white text when any of its cells in
        ' columns 0 to 5 is selected, and is otherwise reset to white with black text. For
        ' example, clicking column 3 of one row grays that row and whitens the rest, but a
        ' selection only in columns 6 to 8 leaves the row unhighlighted.
        Do While XYZ <= DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(XYZ).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(4).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(5).Selected = True Then
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.ForeColor = Color.Black
            End If
            XYZ = XYZ + 1
        Loop
    End Sub

    Private Sub DataGridView1appo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This starts an Excel instance with a new workbook; the Finally block quits Excel whether
        ' the export succeeds or fails.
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

            ' ctrl_row becomes 1 if any cell in the first grid row has an Orange back color.
            ' Orange columns then mark which columns to export; with none, ctrl_row stays 0 and
            ' every column is exported. An empty grid makes Rows(0) throw, so the Catch reports
            ' the error and nothing is saved.
            For ctrl_col = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(ctrl_col).Style.BackColor = Color.Orange Then
                    ctrl_row = 1

                End If

            Next

            ' Headers go into Excel row 1, and startcol advances once per exported column. With no
            ' orange cells and nine grid columns, headers fill Excel columns 1 to 9; with orange
            ' only in grid columns 2 and 5, their headers land in Excel columns 1 and 2.
            For ctrl_col = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(ctrl_col).Style.BackColor = Color.Orange Then
                    If Startrow = 1 Then
                        ExcelSheet.Cells(Startrow, startcol) = DataGridView1registrationrpt.Columns(ctrl_col).HeaderText
                    End If
                    startcol = startcol + 1
                End If

                If ctrl_row = 0 Then
                    If Startrow = 1 Then
                        ExcelSheet.Cells(Startrow, startcol) = DataGridView1registrationrpt.Columns(ctrl_col).HeaderText
                    End If
                    startcol = startcol + 1

                End If


            Next
            ' startcol returns to the first Excel column and Startrow moves to row 2, where the
            ' data begins.
            startcol = 1
            Startrow = Startrow + 1

            ' Each grid row becomes one Excel row. The columns chosen match the headers, because
            ' the choice is always judged by the first grid row's colors.
            For row As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For col As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                        ' A cell with no value is written as the text 0.00 rather than skipped, so
                        ' every data row stays aligned with the headers.
                        If DataGridView1registrationrpt.Rows(row).Cells(col).Value <> Nothing Then
                            ExcelSheet.Cells(Startrow, startcol) = DataGridView1registrationrpt.Rows(row).Cells(col).Value.ToString
                            startcol = startcol + 1

                        Else
                            ExcelSheet.Cells(Startrow, startcol) = "0.00"
                            startcol = startcol + 1

                        End If
                    End If

                    If ctrl_row = 0 Then
                        If DataGridView1registrationrpt.Rows(row).Cells(col).Value <> Nothing Then
                            ExcelSheet.Cells(Startrow, startcol) = DataGridView1registrationrpt.Rows(row).Cells(col).Value.ToString
                            startcol = startcol + 1

                        Else
                            ExcelSheet.Cells(Startrow, startcol) = "0.00"
                            startcol = startcol + 1

                        End If
                    End If

                Next
                startcol = 1
                Startrow = Startrow + 1
            Next


            ' The workbook is saved to the current user's desktop under a fixed name, so every
            ' export targets the same file.
            ExcelBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\APPOIMENT_REPORT.xlsx")

            MessageBox.Show("Export Successfull-> APPOIMENT REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit and its references dropped whether the steps above succeeded or
            ' failed.
            ExcelApp.Quit()
            ExcelBook = Nothing
            ExcelApp = Nothing
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' reporta is emptied first so it holds only the rows now in the grid, including any search
        ' or date filter that is applied.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i As Integer = 0
        Do While i <= DataGridView1registrationrpt.Rows.Count - 1
            ' One insert runs per grid row, with parameters bound by position. r1 to r3 take the
            ' company name and two address labels from homepage, r4 to r12 take grid columns 0 to
            ' 8, r13 is the constant 0, and r14 and r16 both take the from-date picker's text; r15
            ' is not set.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            ' Prefixing an empty string turns a cell with no value into an empty string before it
            ' is bound.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(5).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "0")
            cmd.Parameters.AddWithValue("?", DATETIMEPIKER1testbooking.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKER1testbooking.Text)

            cmd.ExecuteNonQuery()
            i = i + 1
        Loop

        ' The print form is tagged with this report's name and then shown as a form owned by this
        ' one, only after all rows are written.
        printshow.Label1printshow.Text = "appoimentreport"
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Only a Yes answer runs the database delete. Remove comes after ExecuteNonQuery, so
            ' if the delete throws, the grid row stays in place and the error is shown.
            If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDb.OleDbCommand("delete from appointmententry where serialno=?", cnt)
                    ' serialno is matched to column 8 of the current row. The row is removed from
                    ' the grid after the delete.
                    cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(8).Value)
                    cmd.ExecuteNonQuery()
                    DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        End If
        ' Escape returns focus to the account search box so a new filter can be typed.
        If e.KeyCode = Keys.Escape Then
            txtaccountnameexid.Select()
        End If

        ' Enter opens the appointmententry form and copies the current row into it: grid column 8
        ' goes into txtidno, and columns 0 to 7 go into its date, name, combo, mobile, doctor,
        ' time and remarks controls in grid order.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1registrationrpt.CurrentRow IsNot Nothing Then

            Me.AddOwnedForm(appointmententry)
            appointmententry.Show()
            appointmententry.txtidno.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(8).Value
            appointmententry.DATETIMEPIKER1testbooking.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(0).Value
            appointmententry.txtaccountname.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            appointmententry.ComboBox3.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            appointmententry.cmbaccounttype.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            appointmententry.txtmob1.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            appointmententry.cmbselectdoct.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(5).Value
            appointmententry.cmbmeettime.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(6).Value
            appointmententry.txtremarks.Text = "" & DataGridView1registrationrpt.CurrentRow.Cells(7).Value

            ' This hides that form's Button1 and shows its Button4 and Button3, which changes the
            ' actions it offers for the loaded record.
            appointmententry.Button1.Hide()
            appointmententry.Button4.Show()
            appointmententry.Button3.Show()
        End If

    End Sub

    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            DataGridView1registrationrpt.Rows.Clear()
            ' Both picker dates are formatted month first and wrapped in # as date literals;
            ' between includes both end dates. The from-date comes from DATETIMEPIKER1testbooking
            ' and the to-date from DateTimePicker1, so a from-date later than the to-date returns
            ' no rows.
            cmd = New OleDb.OleDbCommand("select * from appointmententry where dateentry between #" & DATETIMEPIKER1testbooking.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True

                DataGridView1registrationrpt.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focus moves to the grid so its Delete, Escape and Enter keys can act on the results
        ' right away.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim XYZ As Integer = 0
        ' This repeats the CellClick repaint after each key release, so moving the selection with
        ' the arrow keys keeps the highlight on the selected rows.
        Do While XYZ <= DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(XYZ).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(4).Selected = True Or DataGridView1registrationrpt.Rows(XYZ).Cells(5).Selected = True Then
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(XYZ).DefaultCellStyle.ForeColor = Color.Black
            End If
            XYZ = XYZ + 1
        Loop
    End Sub

 
End Class
