' Lists lab tests from the testname table in a grid, lets the user narrow the list by a test-name
' or test-group substring, and marks columns by colouring the first row's cells orange. Marked
' columns, or every column when none is marked, are written to an Excel workbook on the desktop.
' The print button copies company details and each grid row into the reporta table and opens
' printshow. Every grid load clears the rows first and reads through cmd and reader on cnt,
' closing the reader before the next query.
Imports Microsoft.Office.Interop
Imports System.Reflection

Public Class testgrouplisthospital
    ''' <summary>
    ''' Hold values read from the matching companyinfo row in Button6_Click; add1, add2, email,
    ''' website and mobile1 go into every reporta row of that click, and they keep their last values
    ''' between clicks.
    ''' </summary>
    Private add1 As String
    Private add2 As String
    Private email As String
    Private website As String
    Private regno As String
    Private mobile1 As String
    ''' <summary>
    ''' Hides both filter boxes until a radio button shows one, then fills the grid with every test
    ''' ordered by name; a database error is shown in a message box, and any rows added before it
    ''' stay in the grid.
    ''' </summary>
    Private Sub testlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Hide()
        TextBox2.Hide()
        Try

            DataGridView1testbooking.Rows.Clear()
            ' This column order fixes grid cells 0 to 5 as testid, testname, testgroup,
            ' nettestcost, testcharge and codeoftest, and the export, the F4 check and the reporta
            ' insert all rely on those indexes.
            cmd = New OleDb.OleDbCommand("select testid,testname,testgroup,nettestcost,testcharge,codeoftest from testname order by testname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub DataGridView1testlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellContentClick

    End Sub
    Private Sub DataGridView1testlist_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyDown

        If e.KeyCode = Keys.Enter Then
            If DataGridView1testbooking.Rows.Count > 0 Then

                ' The mark lives only on row 0's cell in the current column, so it acts as a
                ' per-column flag, and pressing Enter twice in one column clears it; for example,
                ' Enter in the testgroup column turns Rows(0).Cells(2) orange and the export then
                ' includes testgroup.
                If DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else

                    DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange

                End If
            End If
            ' Tab moves focus to the next cell, and Handled stops the grid's own Enter handling,
            ' which would move down a row instead.
            SendKeys.Send("{tab}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F3 Then
            ' As an owned form, testname stays above this form and is minimized or closed along
            ' with it.
            Me.AddOwnedForm(testname)
            testname.Show()
        End If

        If e.KeyCode = Keys.F4 Then
            ' F4 (Update Test) acts only when the selected cell of the current row is in column 1,
            ' the test name, and opens the test form, whose edit part updates the test.
            If DataGridView1testbooking.CurrentRow IsNot Nothing AndAlso DataGridView1testbooking.CurrentRow.Cells(1).Selected = True Then
                Me.AddOwnedForm(testname)
                testname.Show()
            Else
                MsgBox("<-- Please Select / Click Test Name Then F4 -->")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the workbook through Excel interop, writes a header row and then one row per grid
    ''' row, and saves it under a fixed name on the desktop.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim app As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"

            Dim iCols As Integer = 1
            Dim iRows As Integer = 1
            Dim iHideColCount As Integer = 0

            ' iHideColCount becomes 1 if any column is marked orange in row 0, which switches the
            ' export from all columns to marked columns only.
            For j As Integer = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    iHideColCount = 1
                End If
            Next

            ' Only one branch can write in a pass: with marks, orange columns are packed left in
            ' order, and with no marks every column is written; marking testname and testcharge
            ' (cells 1 and 4), for example, puts their headers in Excel columns 1 and 2.
            For iColCount As Integer = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(iColCount).Style.BackColor = Color.Orange Then

                    If iRows = 1 Then
                        worksheet.Cells(iRows, iCols) = DataGridView1testbooking.Columns(iColCount).HeaderText
                    End If
                    iCols += 1
                End If
                If iHideColCount = 0 Then
                    If iRows = 1 Then
                        worksheet.Cells(iRows, iCols) = DataGridView1testbooking.Columns(iColCount).HeaderText
                    End If
                    iCols += 1
                End If
            Next

            iCols = 1
            iRows += 1

            ' Data starts at Excel row 2, and row 0's colours decide the columns for every grid
            ' row, so each data row lines up under the headers written above.
            For iRowCount As Integer = 0 To DataGridView1testbooking.Rows.Count - 1
                For iColCount As Integer = 0 To DataGridView1testbooking.Columns.Count - 1

                    If DataGridView1testbooking.Rows(0).Cells(iColCount).Style.BackColor = Color.Orange Then
                        If DataGridView1testbooking.Rows(iRowCount).Cells(iColCount).Value <> Nothing Then
                            worksheet.Cells(iRows, iCols) = DataGridView1testbooking.Rows(iRowCount).Cells(iColCount).Value.ToString()
                            iCols += 1
                        Else
                            ' A cell with no value is written as "0.00" so the column positions
                            ' stay aligned.
                            worksheet.Cells(iRows, iCols) = "0.00"
                            iCols += 1
                        End If
                    End If
                    If iHideColCount = 0 Then
                        If DataGridView1testbooking.Rows(iRowCount).Cells(iColCount).Value <> Nothing Then
                            worksheet.Cells(iRows, iCols) = DataGridView1testbooking.Rows(iRowCount).Cells(iColCount).Value.ToString()
                            iCols += 1
                        Else
                            worksheet.Cells(iRows, iCols) = "0.00"
                            iCols += 1
                        End If
                    End If
                Next

                iCols = 1
                iRows += 1
            Next

            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\Test_Name_Hospital_List.xlsx")

            MessageBox.Show("Export Successfull")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs after success or failure, closing the Excel instance this handler started.
            app.Quit()
            workbook = Nothing
            app = Nothing
        End Try
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Emptying reporta first leaves it holding only the rows of this print.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDb.OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text & "")
        reader = cmd.ExecuteReader

        ' If several companyinfo rows match, the last one read wins; if none matches, the fields
        ' keep whatever an earlier click set.
        While reader.Read

            add1 = reader(1).ToString()
            add2 = reader(2).ToString()
            email = reader(7).ToString()
            website = reader(8).ToString()
            regno = reader(9).ToString()
            mobile1 = reader(10).ToString()

        End While
        reader.Close()

        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            ' OleDb parameters are positional, so the AddWithValue calls must stay in the order of
            ' r1 to r12, and appending "" turns a Nothing value into an empty string.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text & "")
            cmd.Parameters.AddWithValue("?", add1 & "")
            cmd.Parameters.AddWithValue("?", add2 & "")
            cmd.Parameters.AddWithValue("?", email & "")
            cmd.Parameters.AddWithValue("?", website & "")
            cmd.Parameters.AddWithValue("?", mobile1 & "")
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text & "")
            ' r8 to r12 take grid cells 0 to 4, so codeoftest in cell 5 is not copied to the
            ' report.
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(4).Value & "")
            cmd.ExecuteNonQuery()
        Next
        ' The label text is set before Show so printshow has it when it opens.
        printshow.Label1printshow.Text = "testgrouplist"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select testid,testname,testgroup,nettestcost,testcharge,codeoftest from testname order by testname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Checking the radio button shows its filter box and moves focus into it, and unchecking hides
    ''' the box again; RadioButton2 does the same for TextBox2.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            TextBox1.Show()
            TextBox1.Select()
        Else
            TextBox1.Hide()
        End If
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            TextBox2.Show()
            TextBox2.Select()
        Else
            TextBox2.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Runs on every keystroke and re-queries with wildcards on both sides, so typing "sug" lists
    ''' every test whose name contains "sug"; the RadioButton1 check keeps text changes from
    ''' filtering while that filter is off.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If RadioButton1.Checked = True Then
            Try
                DataGridView1testbooking.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select testid,testname,testgroup,nettestcost,testcharge,codeoftest from testname where testname like ? order by testname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same contains-match filter as the name box, but on testgroup; results are still ordered by
    ''' test name.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If RadioButton2.Checked = True Then
            Try
                DataGridView1testbooking.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select testid,testname,testgroup,nettestcost,testcharge,codeoftest from testname where testgroup like ? order by testname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
