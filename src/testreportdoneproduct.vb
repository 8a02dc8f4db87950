' Looks up completed test reports and lists them in a grid. The grid is filtered either by a date
' range from the first button or by a contains-match on one field per text box, and each of these
' refills the same grid. Clicking a cell loads that report's detail rows, keyed by the first grid
' column, into a second grid. Every query reuses the command and reader fields of the shared
' connection module, runs on the connection cnt, and closes the reader after reading. A further
' button copies the report grid to a new Excel workbook on the desktop, with either all columns or
' only those marked orange in the first row.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class testreportdoneproduct
    ''' <summary>
    ''' Fills the report grid with every report dated within the two pickers, ordered by
    ''' reportregno. BETWEEN includes both ends, so reports dated exactly on either picker's day are
    ''' kept. The grid is cleared first so results from earlier clicks never pile up.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno ,idno from newtestdonereport where datereport between ? and ? order by reportregno asc", cnt)
            ' OleDb binds ? parameters by position, not by name, so this first Add is the lower
            ' bound of BETWEEN and the picker named "from" supplies it. .Date drops the time of day,
            ' so both bounds sit at midnight.
            connection.cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = DateTimePicker1from.Value.Date
            connection.cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = DateTimePicker1to.Value.Date
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                ' Values are added by position, so the grid's first seven columns must follow the
                ' select list order: reportregno, datereport, testname, doctorname, patientname,
                ' mobno, idno.
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            ' Closing here frees the shared reader field before any other handler opens a new
            ' reader on cnt.
            connection.reader.Close()

        Catch ex As Exception
            ' Any failure is shown in a message box, and the grid keeps whatever rows were added
            ' before the error.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub testreportdoneproduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmbtestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1testreportproduct_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testreport.CellContentClick
        Try
            Me.MaskedTextimetime.Rows.Clear()
            ' Loads the detail rows whose testdonreg equals the reportregno in the first cell of
            ' the current row. Clicking a cell makes its row current before this handler runs.
            connection.cmd = New OleDb.OleDbCommand("select * from newtestdonedetail where testdonreg=?", cnt)
            ' AddWithValue with a String makes this a text parameter, whatever the type of the
            ' grid value.
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1testreport.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read()
                ' Fields are copied by position, so the detail grid's columns must follow the
                ' column order that select * returns for newtestdonedetail. Adding or reordering
                ' table columns shifts what each grid column shows.
                Me.MaskedTextimetime.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(0))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every keystroke and replaces the grid with reports whose reportregno contains the
    ''' typed text. Each search box filters on its own column only, ignoring the other boxes and the
    ''' date pickers.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno ,idno from newtestdonereport where reportregno like ?  order by reportregno asc", cnt)
            ' Wrapping the text in % on both sides makes a contains-match. An empty box gives %%,
            ' which matches every non-null value in the column.
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the reportregno search, but on testname. For example, typing blood matches
    ''' any testname with blood anywhere in it.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno ,idno from newtestdonereport where testname like ?  order by reportregno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Contains-match on doctorname, otherwise the same as the other search boxes.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno ,idno from newtestdonereport where doctorname like ?  order by reportregno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Contains-match on patientname, otherwise the same as the other search boxes.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno ,idno from newtestdonereport where patientname like ?  order by reportregno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            connection.reader = connection.cmd.ExecuteReader


            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Contains-match on mobno, otherwise the same as the other search boxes.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno,idno from newtestdonereport where mobno like ?  order by reportregno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Contains-match on idno, otherwise the same as the other search boxes.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Try
            Me.DataGridView1testreport.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select reportregno,datereport,testname,doctorname,patientname,mobno,idno from newtestdonereport where idno like ?  order by reportregno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox6.Text & "%")
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read()
                Me.DataGridView1testreport.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the report grid to a new Excel workbook. Row 1 holds the headers and the grid rows
    ''' follow from row 2. col restarts at 1 for each row, so every value lines up under its header.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim xlApp As Microsoft.Office.Interop.Excel._Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel._Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel._Worksheet
        Dim row As Integer
        Dim col As Integer
        Dim i As Integer
        Dim j As Integer
        Dim getVal As Integer

        'creating object for EXCEL and a new WorkBook

        xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
        ' Workbooks.Add opens a blank workbook, and its active sheet receives the export.
        xlWorkBook = xlApp.Workbooks.Add

        xlWorkSheet = Nothing

        Try

            'using the active sheet of the new workbook

            xlWorkSheet = xlWorkBook.ActiveSheet

            'define and provide the name of the sheet

            xlWorkSheet.Name = "ExportedFromDatGrid"


            'Starting index for EXCEL is 1 not 0

            row = 1
            col = 1
            ' getVal is a flag: 0 exports every column, and 1 exports only the columns marked
            ' orange.
            getVal = 0

            'running for loops to get each Cells within the DataGridView
            'First get the columns

            'Change for your header colors

            For i = 0 To Me.DataGridView1testreport.Columns.Count - 1
                ' getVal becomes 1 if any cell in the first grid row has an orange background.
                ' Because Rows(0) is read here, an empty grid throws at this point and the Catch
                ' shows the message.
                If Me.DataGridView1testreport.Rows(0).Cells(i).Style.BackColor = Color.Orange Then getVal = 1
            Next

            ' The two Ifs never both fire for one column, since getVal is 0 only when no first-row
            ' cell is orange. Example: with seven columns and columns 0 and 3 orange, their
            ' headers go to A1 and B1. With none orange, all seven headers fill A1 to G1.
            For i = 0 To Me.DataGridView1testreport.Columns.Count - 1

                If Me.DataGridView1testreport.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If row = 1 Then xlWorkSheet.Cells(row, col) = Me.DataGridView1testreport.Columns(i).HeaderText
                    col = col + 1
                End If

                If getVal = 0 Then
                    If row = 1 Then xlWorkSheet.Cells(row, col) = Me.DataGridView1testreport.Columns(i).HeaderText
                    col = col + 1
                End If
            Next

            col = 1
            row = row + 1

            ' For Each row elements added into the DataGridView

            For i = 0 To Me.DataGridView1testreport.Rows.Count - 1
                For j = 0 To Me.DataGridView1testreport.Columns.Count - 1 'each Cell within the Selected Row added within the loop

                    ' Columns are chosen by the first row's colors for every row, so a row's own
                    ' cell colors are ignored. Each output row therefore has the same columns as
                    ' the header row.
                    If Me.DataGridView1testreport.Rows(0).Cells(j).Style.BackColor = Color.Orange Then

                        ' A cell whose value is Nothing or a database null is written as the text
                        ' "0.00", so later cells keep their column.
                        If Not IsDBNull(Me.DataGridView1testreport.Rows(i).Cells(j).Value) AndAlso Me.DataGridView1testreport.Rows(i).Cells(j).Value <> Nothing Then
                            ' ToString is used, so dates and numbers arrive in Excel as their text
                            ' form.
                            xlWorkSheet.Cells(row, col) = Me.DataGridView1testreport.Rows(i).Cells(j).Value.ToString()
                            col = col + 1
                        Else
                            xlWorkSheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If

                    End If

                    If getVal = 0 Then

                        If Not IsDBNull(Me.DataGridView1testreport.Rows(i).Cells(j).Value) AndAlso Me.DataGridView1testreport.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(row, col) = Me.DataGridView1testreport.Rows(i).Cells(j).Value.ToString()
                            col = col + 1
                        Else
                            xlWorkSheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If

                    End If

                Next

                ' col resets and row advances, so grid row i is written to sheet row i + 2.
                col = 1

                row = row + 1

            Next


            'save the EXCEL sheet on the desktop

            xlWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\TEST REPORT.xlsx")

            'Give a MessageBox that export work is successful

            MessageBox.Show("Export Successfull-> TEST REPORT")

        Catch ex As Exception

            'Show the Exception on the screen

            MessageBox.Show(ex.Message)
        Finally
            ' This runs whether or not the save succeeded and closes the Excel instance this
            ' handler started. Setting the variables to Nothing only drops this method's
            ' references to the COM objects.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try


    End Sub
End Class
