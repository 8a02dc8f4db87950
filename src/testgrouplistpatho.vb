' Lists test group records from the testgroupname table in a grid, refreshes or filters them by
' group name, exports them to Excel and hands them to other forms. Loading, the refresh button and
' the search box each clear the grid and refill it with the first five columns from a reader on
' the shared cnt connection, reusing the shared cmd and reader variables. The first grid row
' doubles as a column picker: Enter toggles an orange marker on row 0's cell in the current
' column, and the export writes only marked columns, or all columns when none is marked. Printing
' copies company details plus each grid row into reporta before showing printshow, and F3/F4 open
' testgroupname for a new or existing group.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class testgrouplistpatho
    ''' <summary>
    ''' Company details filled in Button6_Click and repeated into each reporta row it inserts.
    ''' </summary>
    Dim add1 As String
    Dim add2 As String
    Dim email As String
    Dim website As String
    Dim regno As String
    Dim mobile1 As String


    ''' <summary>
    ''' Columns are taken by position from select *, so grid column order follows the table's column
    ''' order.
    ''' </summary>
    Private Sub testlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select * from testgroupname order by groupname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4)})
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

    ''' <summary>
    ''' Enter marks columns, not rows: only row 0's cell in the current column changes colour. For
    ''' example, Enter in column 2 turns row 0's column 2 cell orange, and a second Enter there
    ''' turns it white. Setting Handled stops the grid's own Enter handling, and the queued Tab
    ''' moves focus to the next cell.
    ''' </summary>
    Private Sub DataGridView1testlist_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1testbooking.Rows.Count > 0 Then
                If DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else
                    DataGridView1testbooking.Rows(0).Cells(DataGridView1testbooking.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange

                End If
            End If
            SendKeys.Send("{tab}")
            e.Handled = True
        End If

        ' F3 opens testgroupname in new-group mode with its grid disabled.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If

        If e.KeyCode = Keys.F4 Then
            ' F4 needs the group name cell (index 1) of the current row to be selected; otherwise
            ' only the prompt is shown.
            If DataGridView1testbooking.CurrentRow IsNot Nothing AndAlso DataGridView1testbooking.CurrentRow.Cells(1).Selected = True Then
                Me.AddOwnedForm(testgroupname)
                testgroupname.Show()
                testgroupname.Label5.Text = "Update Group"
                testgroupname.txtgroupname.Text = DataGridView1testbooking.CurrentRow.Cells(1).Value
                cmd = New OleDbCommand("select titlename,rateper,printfomatename,id,groupname from testgroupname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("@groupname", DataGridView1testbooking.CurrentRow.Cells(1).Value & "")
                reader = cmd.ExecuteReader
                ' If several records share the group name, the text boxes end up holding the last
                ' one read.
                While reader.Read
                    testgroupname.txttitle.Text = reader(0) & ""
                    testgroupname.txtrate.Text = reader(1) & ""
                    testgroupname.txtprintformatr.Text = reader(2) & ""
                    testgroupname.txtidno.Text = reader(3)
                    testgroupname.txtgroupnameselect.Text = reader(4)
                End While
                reader.Close()
            Else
                MsgBox("<-- Please Select / Click Test Group Name Then F4 -->")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook, writing a header row and then one sheet row per
    ''' grid row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim app As New Excel.Application()
        Dim book As Excel._Workbook = app.Workbooks.Add(Type.Missing)

        Dim sheet1 As Excel._Worksheet = Nothing

        Try
            sheet1 = book.ActiveSheet

            sheet1.Name = "ExportedFromDatGrid"
            Dim rowscount As Integer = 1
            Dim colscount As Integer = 1

            ' Computed before writing so the header and data loops pick the same columns; 1 means
            ' at least one column is marked orange.
            Dim anyOrange As Integer = 0
            For j As Integer = 0 To (Me.DataGridView1testbooking.Columns.Count - 1)
                If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    anyOrange = 1
                End If

            Next

            ' rowscount is still 1 here, so each chosen column writes its header. With orange in
            ' grid columns 1 and 3 of five, their headers land in sheet columns 1 and 2; with no
            ' orange at all, all five headers land in columns 1 to 5. Only one of the two branches
            ' can fire for a column.
            For j As Integer = 0 To (Me.DataGridView1testbooking.Columns.Count - 1)

                If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If rowscount = 1 Then
                        sheet1.Cells(rowscount, colscount) = Me.DataGridView1testbooking.Columns(j).HeaderText
                    End If
                    colscount += 1
                End If
                If anyOrange = 0 Then
                    If rowscount = 1 Then
                        sheet1.Cells(rowscount, colscount) = Me.DataGridView1testbooking.Columns(j).HeaderText
                    End If
                    colscount += 1
                End If


            Next

            ' Data starts on sheet row 2, back at column 1.
            colscount = 1
            rowscount += 1

            For i As Integer = 0 To Me.DataGridView1testbooking.Rows.Count - 1

                For j As Integer = 0 To (Me.DataGridView1testbooking.Columns.Count - 1)
                    If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text 0.00
                        ' so that column positions stay aligned.
                        If Me.DataGridView1testbooking.Rows(i).Cells(j).Value <> Nothing Then
                            sheet1.Cells(rowscount, colscount) = Me.DataGridView1testbooking.Rows(i).Cells(j).Value.ToString()
                            colscount += 1
                        Else

                            sheet1.Cells(rowscount, colscount) = "0.00"
                            colscount += 1
                        End If
                    End If
                    If anyOrange = 0 Then
                        If Me.DataGridView1testbooking.Rows(i).Cells(j).Value <> Nothing Then
                            sheet1.Cells(rowscount, colscount) = Me.DataGridView1testbooking.Rows(i).Cells(j).Value.ToString()
                            colscount += 1
                        Else

                            sheet1.Cells(rowscount, colscount) = "0.00"
                            colscount += 1
                        End If
                    End If


                Next
                ' Each grid row restarts at sheet column 1 on the next sheet row.
                colscount = 1
                rowscount += 1

            Next

            ' Saved on the current user's desktop under a fixed name, Test_Group_List.xlsx.
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\Test_Group_List.xlsx")
            MessageBox.Show("Export Successfull")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export failed, so the Excel instance is quit in both cases.
            app.Quit()
            book = Nothing
            app = Nothing
        End Try


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' reporta is emptied first so it holds only the rows inserted by this run.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        ' The company is the one chosen in the login form's combo box.
        cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        Try
            ' Columns are read by position; if several rows match, the last one wins, and if none
            ' match the fields keep whatever values they already held.
            While reader.Read
                add1 = reader(1) & ""
                add2 = reader(2) & ""
                email = reader(7) & ""
                website = reader(8) & ""
                regno = reader(9) & ""
                mobile1 = reader(10) & ""
            End While
        Finally
            reader.Close()
        End Try
        For i As Integer = 0 To DataGridView1testbooking.Rows.Count - 1

            ' Columns r1 to r7 repeat the same company header on every row, and r8 to r12 take
            ' grid columns 0 to 4 of row i. OleDb binds the ? placeholders in order, so the
            ' AddWithValue calls must stay in this order.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text & "")
            cmd.Parameters.AddWithValue("@r2", add1 & "")
            cmd.Parameters.AddWithValue("@r3", add2 & "")
            cmd.Parameters.AddWithValue("@r4", email & "")
            cmd.Parameters.AddWithValue("@r5", website & "")
            cmd.Parameters.AddWithValue("@r6", mobile1 & "")
            cmd.Parameters.AddWithValue("@r7", homepage.lblregno.Text & "")
            cmd.Parameters.AddWithValue("@r8", DataGridView1testbooking.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("@r9", DataGridView1testbooking.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("@r10", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("@r11", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("@r12", DataGridView1testbooking.Rows(i).Cells(4).Value & "")
            cmd.ExecuteNonQuery()

        Next
        printshow.Label1printshow.Text = ("testgrouplist")
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select * from testgroupname order by groupname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4)})
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refilters on every keystroke. The pattern %text% matches the text anywhere in groupname, and
    ''' an empty box gives %%, which lists every record with a non-null group name.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select * from testgroupname where groupname like ? order by groupname asc", cnt)
            cmd.Parameters.AddWithValue("@groupname", "%" + TextBox1.Text + "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4)})
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
