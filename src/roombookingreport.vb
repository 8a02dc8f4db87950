' Lists room bookings in a grid and totals their room charges, then exports that grid to Excel or
' copies it into a print table. Every search handler runs the same thirteen-column query against
' roombooking, with a different filter: all rows, a date range, or a LIKE match on one column. It
' clears the grid, adds one row per record and keeps a running total in txttotal. The export, the
' print step and the form-opening handlers all read the grid rather than the database, so they
' show whatever the last search loaded. The cmd, reader and cnt objects come from outside this
' class and are shared by every handler here, and no method here opens cnt, so it must already be
' open.
Imports System.Data.OleDb
Public Class roombookingreport
    ''' <summary>
    ''' Company details read from companyinfo in Button3_Click; they hold the last matching row and
    ''' feed the header columns of each reporta row.
    ''' </summary>
    Dim add1, add2, email, website, regno, mobile1 As String
    ''' <summary>
    ''' Fills the grid with a different layout from the room-booking searches: nineteen values from
    ''' sampleentry, with a literal 0 in column 1, ordered by receivedate, and totalled on totalamt.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox1.Show()
        DataGridView1testbooking.Show()
        Try
            ' Setting 0.0 stores the text "0", so the Val-based running total below starts from
            ' zero.
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            ' sampleentry has eighteen selected columns; with the 0 inserted after idno, each grid
            ' row gets nineteen cells.
            cmd = New OleDbCommand("select idno,receivedate,reportdate,paitentname,ageday,ageyeear,geneder,phone1,nic,add1,selectdoctor,person,totalamt,disper,disamt,netamt,paidamt,dueamt from sampleentry order by receivedate asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    ' The trailing space turns both dates into strings, so the grid shows them as
                    ' text rather than typed dates.
                    .Add(reader(0), 0, reader(1) & " ", reader(2) & " ", reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17))
                    ' Val reads the leading number from the box and reader(12), totalamt, is added
                    ' to it; for example, totals of 200 then 350 leave "550".
                    txttotal.Text = Val(txttotal.Text) + reader(12)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every booking when cmbshowtype reads ALL, and otherwise only the bookings admitted
    ''' between the two pickers' dates.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataGridView1testbooking.Show()
        ' The first comparison already yields a Boolean, so comparing it with True changes
        ' nothing: the branch is taken only when the text is exactly "ALL".
        If cmbshowtype.Text = "ALL" = True Then
            Try
                txttotal.Text = 0.0
                DataGridView1testbooking.Rows.Clear()
                ' The thirteen columns here set the grid layout that the searches, the export and
                ' Button3_Click rely on: ipdno in column 0, regnumber in 1, dateadmitt in 2,
                ' roomcharge in 5 and patientname in 7.
                cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking order by ipdno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    With DataGridView1testbooking.Rows
                        ' The "-" fills grid column 6, so every database value after roomcharge
                        ' sits one column to the right of its reader index.
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                        ' The total sums roomcharge (reader 5) over the listed rows only, so it
                        ' always matches the current filter.
                        txttotal.Text = Val(txttotal.Text) + reader(5)
                    End With
                End While
                reader.Close()
            Catch ex As Exception
                ' Closing the reader on failure matters because reader is shared: another handler
                ' could not run its own command while this reader was still open on cnt.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txttotal.Text = 0.0
                DataGridView1testbooking.Rows.Clear()
                ' Each picker date is written as month-day-year between # signs, which Access
                ' reads as a date literal with the month first; the 5th of March is sent as 03-05
                ' followed by the four-digit year. BETWEEN includes both ends of the range.
                cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where dateadmitt between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by ipdno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    With DataGridView1testbooking.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                        txttotal.Text = Val(txttotal.Text) + reader(5)
                    End With
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the company name, hides the picture box until CheckBox2 is ticked, and puts focus on
    ''' the from-date, which starts the Enter key chain through the date pickers to Button2.
    ''' </summary>
    Private Sub Testbookingreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' homepage is used through its default form instance, so this copies the label of the
        ' homepage instance the program already has.
        TextBox2.Text = homepage.Labelcompany.Text
        PictureBox1.Hide()
        DateTimePicker1from.Select()
    End Sub
    ''' <summary>
    ''' Writes the grid to a new Excel workbook on the desktop. Row 1 holds the column headers and
    ''' each grid row follows from row 2; columns are chosen by the cell colours in the first grid
    ''' row.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim excel As New Microsoft.Office.Interop.Excel.Application
        Dim wBook As Microsoft.Office.Interop.Excel.Workbook
        Dim wSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        ' Excel cells are indexed from 1, so i is the sheet row and v the sheet column, while
        ' colIndex and rowIndex are 0-based grid positions.
        wBook = excel.Workbooks.Add()

        Dim i As Integer
        Dim v As Integer
        Try
            wSheet = wBook.ActiveSheet()
            wSheet.Name = "ExportedFromDatGrid"
            i = 1
            v = 1
            Dim colIndex As Integer
            Dim rowIndex As Integer
            ' g becomes 1 if any cell in the first grid row has an orange background; it then
            ' switches the export from all columns to only the orange ones. With an empty grid,
            ' Rows(0) throws, and the catch block reports the error.
            Dim g As Integer = 0
            ' The first pass only decides the mode, so that the header and data loops below treat
            ' every column the same way.
            For colIndex = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                    g = 1
                End If
            Next
            ' In orange mode, each orange column takes the next sheet column; for example, if grid
            ' columns 3 and 5 are orange, their headers go to A1 and B1.
            For colIndex = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                    If i = 1 Then
                        wSheet.Cells(i, v) = DataGridView1testbooking.Columns(colIndex).HeaderText
                    End If
                    v += 1
                End If

                ' When no cell is orange, every grid column is written in order, so sheet column v
                ' is always colIndex plus 1.
                If g = 0 Then
                    If i = 1 Then
                        wSheet.Cells(i, v) = DataGridView1testbooking.Columns(colIndex).HeaderText
                    End If
                    v += 1
                End If
            Next colIndex
            ' Resets to the first sheet column and moves to row 2, so the data lines up under the
            ' header row.
            v = 1
            i += 1
            ' The Rows count includes the grid's new-row placeholder if the grid allows adding
            ' rows; such a row's empty cells would be written as "0.00" like any other blank.
            For rowIndex = 0 To DataGridView1testbooking.Rows.Count - 1
                For colIndex = 0 To DataGridView1testbooking.Columns.Count - 1
                    ' Column choice is checked against row 0's styles for every data row, so the
                    ' exported columns stay the same for the whole sheet.
                    If DataGridView1testbooking.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                        ' A cell is written as text only if it is neither DBNull nor equal to
                        ' Nothing under VB comparison; an empty string compares equal to Nothing
                        ' and so also falls to the "0.00" branch.
                        If Not IsDBNull(DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value) AndAlso DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value <> Nothing = True Then
                            wSheet.Cells(i, v) = DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            v += 1
                        Else
                            ' Blank cells are written as "0.00" so that no sheet cell is left
                            ' empty, whatever the column holds.
                            wSheet.Cells(i, v) = "0.00"
                            v += 1
                        End If
                    End If
                    If g = 0 Then
                        If Not IsDBNull(DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value) AndAlso DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value <> Nothing = True Then
                            wSheet.Cells(i, v) = DataGridView1testbooking.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            v += 1
                        Else
                            wSheet.Cells(i, v) = "0.00"
                            v += 1
                        End If
                    End If
                Next colIndex
                v = 1
                i += 1
            Next rowIndex
            ' The file name is fixed, so each export targets the same desktop path.
            wBook.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\" & "Sample Entry Report.xlsx")
            MessageBox.Show("Export Successfull")
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The Finally block runs whether or not the save worked: it closes the workbook
            ' without saving again and quits the Excel process this method started.
            wBook.Close(False)
            excel.Quit()
            wSheet = Nothing
            wBook = Nothing
            excel = Nothing
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub
    ''' <summary>
    ''' Pressing Enter in an empty box colours it AliceBlue and moves focus, shown in LightGray, to
    ''' the previous field in the chain txtpatient, txtentno, txtregno, txtmobno, txtaddress,
    ''' txtperson and the from-date. In a non-empty box, Enter moves focus to the grid.
    ''' </summary>
    Private Sub txtperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty box ends at the from-date picker, which starts the date-range chain.
            If txtperson.Text = "" Then
                txtperson.BackColor = Color.AliceBlue
                DateTimePicker1from.BackColor = Color.LightGray
                DateTimePicker1from.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Re-runs the search on every keystroke, keeping bookings whose username contains the typed
    ''' text.
    ''' </summary>
    Private Sub txtperson_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperson.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            ' OleDb binds ? placeholders by position, so the name given to AddWithValue is only a
            ' label.
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where username like ? order by ipdno asc", cnt)
            ' With an empty box, the pattern becomes "%%", which matches every row whose username
            ' is not null.
            cmd.Parameters.AddWithValue("@username", "%" & txtperson.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub txtrefby_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub txtrefby_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Enter chain step: an empty box sends focus to txtperson.
    ''' </summary>
    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtaddress.Text = "" Then
                txtaddress.BackColor = Color.AliceBlue
                txtperson.BackColor = Color.LightGray
                txtperson.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Filters on the nameofroom column, matching any room name that contains the typed text.
    ''' </summary>
    Private Sub txtaddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            ' The select list is the same as in the other searches, so the grid columns and the
            ' roomcharge total stay in the same place.
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where nameofroom like ? order by ipdno asc", cnt)
            cmd.Parameters.AddWithValue("@nameofroom", "%" & txtaddress.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter chain step: an empty box sends focus to txtaddress.
    ''' </summary>
    Private Sub txtmobno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtmobno.Text = "" Then
                txtmobno.BackColor = Color.AliceBlue
                txtaddress.BackColor = Color.LightGray
                txtaddress.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Filters on the mob column with a contains match, so a partial number finds every booking
    ''' that includes those digits.
    ''' </summary>
    Private Sub txtmobno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where mob like ? order by ipdno asc", cnt)
            cmd.Parameters.AddWithValue("@mob", "%" & txtmobno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter chain step: an empty box sends focus to txtentno.
    ''' </summary>
    Private Sub txtpatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtpatient.Text = "" Then
                txtpatient.BackColor = Color.AliceBlue
                txtentno.BackColor = Color.LightGray
                txtentno.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Filters on patientname with a contains match and rebuilds the grid and the total on each
    ''' change.
    ''' </summary>
    Private Sub txtpatient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatient.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where patientname like ? order by ipdno asc", cnt)
            cmd.Parameters.AddWithValue("@patientname", "%" & txtpatient.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter chain step: an empty box sends focus to txtmobno.
    ''' </summary>
    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtregno.Text = "" Then
                txtregno.BackColor = Color.AliceBlue
                txtmobno.BackColor = Color.LightGray
                txtmobno.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Searches ipdno using the number Val reads from the box, so the same query runs as
    ''' txtentno_TextChanged.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            ' Val keeps only the leading number: "12ab" becomes 12 and an empty box becomes 0. The
            ' LIKE then matches any ipdno whose text contains those digits; for example, 12
            ' matches 12, 112 and 120, and an empty box lists only ipdnos containing a 0.
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where ipdno like '%" & Val(txtregno.Text) & "%' order by ipdno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter chain step: an empty box sends focus to txtregno.
    ''' </summary>
    Private Sub txtentno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtentno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtentno.Text = "" Then
                txtentno.BackColor = Color.AliceBlue
                txtregno.BackColor = Color.LightGray
                txtregno.Select()
            Else
                DataGridView1testbooking.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same ipdno search as txtregno_TextChanged, driven by txtentno instead.
    ''' </summary>
    Private Sub txtentno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtentno.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            ' The value comes from Val, so only digits, a sign or a decimal point can reach the
            ' query text.
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where ipdno like '%" & Val(txtentno.Text) & "%' order by ipdno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Recolours every row after a click: a row with a selected cell in any of its first six
    ''' columns turns gray with white text, and every other row is reset to white with black text.
    ''' </summary>
    Private Sub DataGridView1testbooking_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellClick
        For a = 0 To DataGridView1testbooking.Rows.Count - 1
            ' Only columns 0 to 5 are checked, so selecting a cell further right leaves that row
            ' uncoloured.
            If DataGridView1testbooking.Rows(a).Cells(0).Selected = True Or DataGridView1testbooking.Rows(a).Cells(1).Selected = True Or DataGridView1testbooking.Rows(a).Cells(2).Selected = True Or DataGridView1testbooking.Rows(a).Cells(3).Selected = True Or DataGridView1testbooking.Rows(a).Cells(4).Selected = True Or DataGridView1testbooking.Rows(a).Cells(5).Selected = True Then
                DataGridView1testbooking.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1testbooking.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1testbooking.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1testbooking.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    Private Sub DataGridView1testbooking_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellContentClick
    End Sub
    ''' <summary>
    ''' Enter opens a new Roombooking form for the current row's ipdno. Delete, once confirmed,
    ''' opens the same form with only its delete button shown.
    ''' </summary>
    Private Sub DataGridView1testbooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyDown
        If e.KeyCode = Keys.Enter AndAlso DataGridView1testbooking.CurrentRow IsNot Nothing Then
            Dim roombookingForm = New Roombooking
            AddOwnedForm(roombookingForm)
            roombookingForm.Show()
            ' The ipdno is set after Show, on a form this form owns, so the new form stays above
            ' this report.
            roombookingForm.cmbipdentrynumber.Text = DataGridView1testbooking.CurrentRow.Cells(0).Value
        End If
        ' Unlike the Enter branch, this branch does not check CurrentRow, so it relies on a row
        ' being current when Delete is pressed.
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU TO >> D E L E T E", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Dim roombookingForm = New Roombooking
                AddOwnedForm(roombookingForm)
                roombookingForm.Show()
                roombookingForm.btndone.Hide()
                roombookingForm.BTNDELETE.Show()
                roombookingForm.BTNEDIT.Hide()
                roombookingForm.cmbipdentrynumber.Text = DataGridView1testbooking.CurrentRow.Cells(0).Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the reporta table from the grid and opens the print form. It deletes the old rows,
    ''' loads the company details, then inserts one reporta row per grid row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' All earlier report rows are removed, so the print form only sees the rows inserted
        ' below.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' The company is chosen by the name in the login form's ComboBox1; columns 1, 2, 7, 8, 9
        ' and 10 fill the fields.
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        ' If several companies match, the loop keeps the last row's values; if none match, the
        ' fields keep their earlier values.
        While reader.Read
            add1 = reader(1)
            add2 = reader(2)
            email = reader(7)
            website = reader(8)
            regno = reader(9)
            mobile1 = reader(10)
        End While
        reader.Close()
        ' The grid's Rows count includes its new-row placeholder if the grid allows adding rows,
        ' and that row would also be inserted with empty cells.
        For a = 0 To DataGridView1testbooking.Rows.Count - 1
            ' The insert names r1 to r14 and r16 to r29, which is 28 columns and matches the 28
            ' placeholders, so reporta column r15 is never filled.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29) " & _
                   "values(" & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?)", cnt)
            ' The values line up with the placeholders by position. The first nine are the company
            ' header, the registration label and the two picker texts, with to before from. Grid
            ' cells 0 to 8 and 10 to 14 follow, with cell 9 skipped. Four empty values come next,
            ' and the total is last.
            For Each value As Object In New Object() {homepage.Labelcompany.Text, add1, add2, email, website, mobile1, homepage.lblregno.Text, DateTimePicker1to.Text, DateTimePicker1from.Text, _
                   DataGridView1testbooking.Rows(a).Cells(0).Value, DataGridView1testbooking.Rows(a).Cells(1).Value, DataGridView1testbooking.Rows(a).Cells(2).Value, DataGridView1testbooking.Rows(a).Cells(3).Value, _
                   DataGridView1testbooking.Rows(a).Cells(4).Value, DataGridView1testbooking.Rows(a).Cells(5).Value, DataGridView1testbooking.Rows(a).Cells(6).Value, DataGridView1testbooking.Rows(a).Cells(7).Value, DataGridView1testbooking.Rows(a).Cells(8).Value, _
                   DataGridView1testbooking.Rows(a).Cells(10).Value, DataGridView1testbooking.Rows(a).Cells(11).Value, DataGridView1testbooking.Rows(a).Cells(12).Value, DataGridView1testbooking.Rows(a).Cells(13).Value, DataGridView1testbooking.Rows(a).Cells(14).Value, _
                   Nothing, Nothing, Nothing, Nothing, txttotal.Text}
                ' Prefixing with an empty string binds every value as text, and Nothing becomes an
                ' empty string.
                cmd.Parameters.AddWithValue("?", "" & value)
            Next
            cmd.ExecuteNonQuery()
        Next
        ' printshow is used through its default instance; its label text "samplereport" is set
        ' before Show.
        printshow.Label1printshow.Text = "samplereport"
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    ''' <summary>
    ''' Shows PictureBox1 only while CheckBox2 is ticked; Load starts it hidden.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Opens testreportfindingsingle in update mode for the current row, but only when that row's
    ''' column 4 cell is selected. It copies grid cells into the form's fields and loads that
    ''' customer's finished tests into DataGridView2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Column 4 is the cell this handler treats as the patient name, hence the prompt when it
        ' is not selected.
        If DataGridView1testbooking.CurrentRow.Cells(4).Selected = True Then
            AddOwnedForm(testreportfindingsingle)
            testreportfindingsingle.Show()
            testreportfindingsingle.GroupBox3.Show()
            testreportfindingsingle.chkupdate.Checked = True
            testreportfindingsingle.txtentryno.Text = DataGridView1testbooking.CurrentRow.Cells(0).Value
            testreportfindingsingle.txtregno.Text = DataGridView1testbooking.CurrentRow.Cells(1).Value
            testreportfindingsingle.txtcollectiondate.Text = DataGridView1testbooking.CurrentRow.Cells(2).Value
            testreportfindingsingle.txtreportdate.Text = DataGridView1testbooking.CurrentRow.Cells(3).Value
            testreportfindingsingle.txtpatient.Text = DataGridView1testbooking.CurrentRow.Cells(4).Value
            testreportfindingsingle.txtage.Text = DataGridView1testbooking.CurrentRow.Cells(5).Value & " " & DataGridView1testbooking.CurrentRow.Cells(6).Value
            testreportfindingsingle.txtgender.Text = DataGridView1testbooking.CurrentRow.Cells(7).Value
            testreportfindingsingle.txtaddress.Text = DataGridView1testbooking.CurrentRow.Cells(10).Value
            testreportfindingsingle.txtrefby.Text = DataGridView1testbooking.CurrentRow.Cells(11).Value
            testreportfindingsingle.DataGridView1selecttest.Hide()
            testreportfindingsingle.GroupBox3.Show()
            testreportfindingsingle.chkupdate.Checked = True
            testreportfindingsingle.DataGridView2.Enabled = True
            Try
                testreportfindingsingle.DataGridView2.Rows.Clear()
                ' Finished tests are matched on customerid equal to grid column 1, with the value
                ' placed directly into the SQL, so it must be numeric text for the query to parse.
                cmd = New OleDbCommand("select customerid,reportregno,0,testname from newtestdonereport where customerid=" & DataGridView1testbooking.CurrentRow.Cells(1).Value & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    With testreportfindingsingle.DataGridView2.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3))
                    End With
                End While
                reader.Close()
                ' For each loaded row, cell 5 is looked up in testnameerp by testname and replaced
                ' with its testgroupname; with several matches the last one wins, and with none
                ' the cell is unchanged.
                For i = 0 To testreportfindingsingle.DataGridView2.Rows.Count - 1
                    cmd = New OleDbCommand("select testgroupname from testnameerp where testname=?", cnt)
                    cmd.Parameters.AddWithValue("@testname", "" & testreportfindingsingle.DataGridView2.Rows(i).Cells(5).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        testreportfindingsingle.DataGridView2.Rows(i).Cells(5).Value = reader(0)
                    End While
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("<--- Please Select Patient Name --->")
        End If
    End Sub
    ''' <summary>
    ''' Opens testreportfindingsingle with the row's fields filled in and lists that patient's
    ''' sample tests in DataGridView1selecttest instead of DataGridView2. It also requires the
    ''' column 4 cell to be selected.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DataGridView1testbooking.CurrentRow.Cells(4).Selected = True Then
            AddOwnedForm(testreportfindingsingle)
            testreportfindingsingle.Show()
            testreportfindingsingle.txtentryno.Text = DataGridView1testbooking.CurrentRow.Cells(0).Value
            testreportfindingsingle.txtregno.Text = DataGridView1testbooking.CurrentRow.Cells(1).Value
            testreportfindingsingle.txtcollectiondate.Text = DataGridView1testbooking.CurrentRow.Cells(2).Value
            testreportfindingsingle.txtreportdate.Text = DataGridView1testbooking.CurrentRow.Cells(3).Value
            testreportfindingsingle.txtpatient.Text = DataGridView1testbooking.CurrentRow.Cells(4).Value
            testreportfindingsingle.txtage.Text = DataGridView1testbooking.CurrentRow.Cells(5).Value & " " & DataGridView1testbooking.CurrentRow.Cells(6).Value
            testreportfindingsingle.txtgender.Text = DataGridView1testbooking.CurrentRow.Cells(7).Value
            testreportfindingsingle.txtaddress.Text = DataGridView1testbooking.CurrentRow.Cells(10).Value
            testreportfindingsingle.txtrefby.Text = DataGridView1testbooking.CurrentRow.Cells(11).Value
            testreportfindingsingle.DataGridView2.Hide()
            testreportfindingsingle.DataGridView1selecttest.Rows.Clear()
            ' Sample details are matched on both regno, from grid column 1 placed in the SQL, and
            ' patientname, from column 4 passed as a parameter.
            cmd = New OleDbCommand("select testname,entrydate,testcode from sampledetails where regno=" & DataGridView1testbooking.CurrentRow.Cells(1).Value & " and patientname=?", cnt)
            cmd.Parameters.AddWithValue("@patientname", "" & DataGridView1testbooking.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                With testreportfindingsingle.DataGridView1selecttest.Rows
                    .Add(reader(0), reader(1), reader(2))
                End With
            End While
            reader.Close()
        Else
            MsgBox("<--- Please Select Patient Name --->")
        End If
    End Sub
    ''' <summary>
    ''' Enter on the from-date moves to the to-date, and Enter there moves to Button2, so the range
    ''' can be keyed in and run without the mouse.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1to.Select()
        End If
    End Sub
    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged
    End Sub
    ''' <summary>
    ''' Button2 is selected, not clicked, so one more Enter or Space is needed to run the search.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
    End Sub
    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged
    End Sub
    ''' <summary>
    ''' Repeats the CellClick recolouring after key navigation, so the highlight follows the current
    ''' cell when arrow keys move the selection.
    ''' </summary>
    Private Sub DataGridView1testbooking_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyUp
        For a = 0 To DataGridView1testbooking.Rows.Count - 1
            If DataGridView1testbooking.Rows(a).Cells(0).Selected = True Or DataGridView1testbooking.Rows(a).Cells(1).Selected = True Or DataGridView1testbooking.Rows(a).Cells(2).Selected = True Or DataGridView1testbooking.Rows(a).Cells(3).Selected = True Or DataGridView1testbooking.Rows(a).Cells(4).Selected = True Or DataGridView1testbooking.Rows(a).Cells(5).Selected = True Then
                DataGridView1testbooking.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1testbooking.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1testbooking.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1testbooking.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    ''' <summary>
    ''' Filters on manualregno with a contains match, rebuilding the grid and the roomcharge total
    ''' in the same way as the other text searches.
    ''' </summary>
    Private Sub txtmanualregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmanualregno.TextChanged
        DataGridView1testbooking.Show()
        Try
            txttotal.Text = 0.0
            DataGridView1testbooking.Rows.Clear()
            cmd = New OleDbCommand("select ipdno,regnumber,dateadmitt,nameofroom,typeofroom,roomcharge,patientname,add,age,sex,mob,username,manualregno from roombooking where manualregno like ? order by ipdno asc", cnt)
            cmd.Parameters.AddWithValue("@manualregno", "%" & txtmanualregno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1testbooking.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "-", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txttotal.Text = Val(txttotal.Text) + reader(5)
                End With
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
