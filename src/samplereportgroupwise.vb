' Builds a booking report in DataGridView1testbooking for a date range, either for all entries or
' filtered by doctor, test name or test group. It can then copy the grid into the reporta table
' for printshow to print, or export it to an Excel workbook on the desktop. Each search button
' first reads patientname, testname, idno, entrydate and receivetestamt from sampledetails. It
' then loops over the grid, running lookups against sampleentry, sampledetails, testname and
' commissionentry to fill the remaining columns. Printing and export read only what is in the
' grid, so a search must run first. Every query reuses cmd and reader on connection cnt, so each
' reader is closed before the next command executes.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Public Class samplereportgroupwise
    ''' <summary>
    ''' Company details that Button3 reads from companyinfo and copies into every reporta row; if no
    ''' company row matches, they keep whatever an earlier click left in them.
    ''' </summary>
    Dim add1, add2, email, website, regno, mobile1 As String
    ''' <summary>
    ''' Set back to zero at the start of each Excel export.
    ''' </summary>
    Dim total, paid, netamt, duesamt, disamt As Decimal
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Label1 holds the report title that Button3 writes into column r18 of reporta, so it must
        ' be set before printing.
        Me.Label1.Text = "Report All"

        ' Clearing first keeps rows from piling up across searches and makes grid row i line up
        ' with the lookups in the loop below.
        Me.DataGridView1testbooking.Rows.Clear()
        ' Dates are formatted as MM-dd-yyyy between # signs, an Access date literal read
        ' month-first whatever the machine's locale is; the time of day is dropped from both
        ' pickers.
        cmd = New OleDbCommand("select patientname,testname,idno,entrydate,receivetestamt from sampledetails where entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Grid layout used by every method: 0 patientname, 1 add1, 2 testname, 3 selectdoctor,
            ' 4 idno, 5 entrydate, 6 receivetestamt (later replaced by testcharge), 7 centerdis, 8
            ' drdis, 9 net charge, 10 received plus otherpay, 11 receivetestamt, 12 otherpay, 13
            ' zero, 14 dues, 15 testgroup, 16 commission.
            DataGridView1testbooking.Rows.Add(reader(0), " ", reader(1), "", reader(2), reader(3), reader(4))
        End While
        reader.Close()
        ' Each row gets its own lookups keyed on the idno and testname cells just loaded; with N
        ' rows this runs about 5N queries.
        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            ' idno is pasted into the SQL unquoted, so it must be numeric; if several sampleentry
            ' rows match, the last one read wins.
            cmd = New OleDbCommand("select add1,selectdoctor from sampleentry where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(1).Value = reader(0)
                DataGridView1testbooking.Rows(i).Cells(3).Value = reader(1)
            End While
            reader.Close()
            ' Repeats the add1 and selectdoctor lookup, and its constant 0 columns zero cells 7
            ' and 8 before the amounts query below refills them.
            cmd = New OleDbCommand("select add1,selectdoctor,0,0,netamt from sampleentry where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(1).Value = reader(0)
                DataGridView1testbooking.Rows(i).Cells(3).Value = reader(1)
                DataGridView1testbooking.Rows(i).Cells(7).Value = reader(2)
                DataGridView1testbooking.Rows(i).Cells(8).Value = reader(3)
            End While
            reader.Close()
            ' Computes the amounts in SQL. For example, testcharge 500, centerdis 50 and drdis 20
            ' give a net of 430 in column 3, and receivetestamt 300 plus otherpay 100 give 400 in
            ' column 4.
            cmd = New OleDbCommand("select testcharge,centerdis,drdis,testcharge-centerdis-drdis,receivetestamt+otherpay,receivetestamt,otherpay,0,0 from sampledetails where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & " and testname=?", cnt)
            ' Appending an empty string turns a Nothing cell into an empty string so the parameter
            ' always has a value; OleDb binds ? parameters by position, not by name.
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                ' A null testcharge zeroes cells 6 to 13 but leaves cell 14 untouched, so dues
                ' stay blank for that row.
                If IsDBNull(reader(0)) Then
                    DataGridView1testbooking.Rows(i).Cells(6).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(7).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(8).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(9).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(10).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(11).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(12).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1testbooking.Rows(i).Cells(6).Value = reader(0)
                    DataGridView1testbooking.Rows(i).Cells(7).Value = reader(1)
                    DataGridView1testbooking.Rows(i).Cells(8).Value = reader(2)
                    DataGridView1testbooking.Rows(i).Cells(9).Value = reader(3)
                    DataGridView1testbooking.Rows(i).Cells(10).Value = reader(4)
                    DataGridView1testbooking.Rows(i).Cells(11).Value = reader(5)
                    DataGridView1testbooking.Rows(i).Cells(12).Value = reader(6)
                    DataGridView1testbooking.Rows(i).Cells(13).Value = reader(7)
                    ' Cell 14 is the amount still owed: net charge minus what was received. With
                    ' the figures above, 430 - 400 = 30; an overpayment gives a negative number.
                    DataGridView1testbooking.Rows(i).Cells(14).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(14).Value = reader(3) - reader(4)
                End If
            End While
            reader.Close()
            ' Fills the test group; a test with no row in testname leaves cell 15 empty.
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(15).Value = reader(0)
            End While
            reader.Close()
            ' Commission is looked up by test and by the doctor in cell 3, so the two AddWithValue
            ' calls must stay in this order; no match leaves cell 16 empty.
            cmd = New OleDbCommand("select testamt from commissionentry where testname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(16).Value = reader(0)
            End While
            reader.Close()
        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged


    End Sub

    Private Sub samplereportgroupwise_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Loads the filter combo boxes once when the form opens: bank accounts, doctors, tests
        ' that have samples, and test groups.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbotherpaytype.Items.Add(reader(0))
        End While
        reader.Close()
        ' select * returns every column, and only the second one (index 1) is taken as the doctor
        ' name, so the table's column order matters.
        cmd = New OleDbCommand("select * from doctornameentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            txtrefby.Items.Add(reader(1))
        End While
        reader.Close()
        cmd = New OleDbCommand("select distinct testname from sampledetails", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbtestname.Items.Add(reader(0))
        End While
        reader.Close()
        cmd = New OleDbCommand("select distinct testgroup from testname ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            txtgroupname.Items.Add(reader(0))
        End While
        reader.Close()
        ' Puts focus on the start date so the user can type the range first.
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' reporta is emptied before inserting, so it holds only the current grid when printshow
        ' reads it.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' The company is matched on the name picked in the login form; the fields are read by
        ' column position (1, 2, 7, 8, 9, 10), so a change to companyinfo's column order shifts
        ' them.
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            add1 = reader(1).ToString()
            add2 = reader(2).ToString()
            email = reader(7).ToString()
            website = reader(8).ToString()
            regno = reader(9).ToString()
            mobile1 = reader(10).ToString()

        End While
        reader.Close()
        ' One reporta row is inserted per grid row, and every value is stored as text.
        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            ' The column list skips r7 and r15; the 27 placeholders are filled strictly in the
            ' order of the 27 AddWithValue calls that follow.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29) " & " values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text & "")
            cmd.Parameters.AddWithValue("?", add1 & "")
            cmd.Parameters.AddWithValue("?", add2 & "")
            cmd.Parameters.AddWithValue("?", email & "")
            cmd.Parameters.AddWithValue("?", website & "")
            cmd.Parameters.AddWithValue("?", mobile1 & "")
            cmd.Parameters.AddWithValue("?", DateTimePicker1from.Text & "")
            cmd.Parameters.AddWithValue("?", DateTimePicker1to.Text & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            ' Cell 6 goes to r13 and again to r21, and cell 7 goes to r16 and again to r22.
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(15).Value & "")
            ' The title from Label1 is repeated on every row as r18.
            cmd.Parameters.AddWithValue("?", Me.Label1.Text & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(5).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(8).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(9).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(10).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(11).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(12).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(13).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(14).Value & "")
            cmd.ExecuteNonQuery()
        Next
        ' printshow is told which layout to use from cmbprintformat, which Button11 and Button13
        ' set; other searches leave whatever value it had.
        printshow.Label1printshow.Text = cmbprintformat.Text
        ' Making printshow an owned form keeps it in front of this form and closes or minimizes it
        ' along with this form.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Selects the doctor-wise print layout before loading the data.
        cmbprintformat.Text = "samplereportdoctorwise"
        Me.Label1.Text = txtrefby.Text
        Me.DataGridView1testbooking.Rows.Clear()
        ' Joins sampleentry on idno to filter by doctor; the only ? parameter is the doctor name,
        ' because the dates are built into the text.
        cmd = New OleDbCommand("select s.patientname,s.testname,s.idno,s.entrydate,s.receivetestamt from sampledetails s,sampleentry sa where s.idno=sa.idno and sa.selectdoctor=? and s.entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", txtrefby.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Ten values are passed: cells 7 and 8 start at 0 and cell 9 at receivetestamt until
            ' the amounts query overwrites them.
            DataGridView1testbooking.Rows.Add(reader(0), " ", reader(1), "", reader(2), reader(3), reader(4), 0, 0, reader(4))
        End While
        reader.Close()
        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            cmd = New OleDbCommand("select add1,selectdoctor,0,0,netamt from sampleentry where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(1).Value = reader(0)
                DataGridView1testbooking.Rows(i).Cells(3).Value = reader(1)
                DataGridView1testbooking.Rows(i).Cells(7).Value = reader(2)
                DataGridView1testbooking.Rows(i).Cells(8).Value = reader(3)
            End While
            reader.Close()
            cmd = New OleDbCommand("select testcharge,centerdis,drdis,testcharge-centerdis-drdis,receivetestamt+otherpay,receivetestamt,otherpay,0,0 from sampledetails where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & " and testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1testbooking.Rows(i).Cells(6).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(7).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(8).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(9).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(10).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(11).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(12).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1testbooking.Rows(i).Cells(6).Value = reader(0)
                    DataGridView1testbooking.Rows(i).Cells(7).Value = reader(1)
                    DataGridView1testbooking.Rows(i).Cells(8).Value = reader(2)
                    DataGridView1testbooking.Rows(i).Cells(9).Value = reader(3)
                    DataGridView1testbooking.Rows(i).Cells(10).Value = reader(4)
                    DataGridView1testbooking.Rows(i).Cells(11).Value = reader(5)
                    DataGridView1testbooking.Rows(i).Cells(12).Value = reader(6)
                    DataGridView1testbooking.Rows(i).Cells(13).Value = reader(7)
                    DataGridView1testbooking.Rows(i).Cells(14).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(14).Value = reader(3) - reader(4)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(15).Value = reader(0)
            End While
            reader.Close()
            'commission
            cmd = New OleDbCommand("select testamt from commissionentry where testname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(16).Value = reader(0)
            End While
            reader.Close()
            'commission end
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Without rows there is nothing to export, and the style checks below read row 0.
        If DataGridView1testbooking.Rows.Count = 0 Then
            MsgBox("<-- Please Open Any Report And Select Pateint Then Click -->")
            Exit Sub
        Else
            total = Nothing
            paid = Nothing
            netamt = Nothing
            duesamt = Nothing
            disamt = Nothing
            ' Starts Excel through Office interop with a new blank workbook, so Excel must be
            ' installed.
            Dim xcelapp As New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim xcelworkbook As Microsoft.Office.Interop.Excel._Workbook = xcelapp.Workbooks.Add(Type.Missing)
            Dim xcelworksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing


            Try
                xcelworksheet = CType(xcelworkbook.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
                xcelworksheet.Name = "ExportedFromDatGrid"

                Dim iCol As Integer = 1
                Dim iRow As Integer = 1

                ' columnHeader becomes 1 if any cell in the first row has an orange background,
                ' which switches the export to orange columns only.
                Dim columnHeader = 0
                For colIndex = 0 To DataGridView1testbooking.Columns.Count - 1
                    If DataGridView1testbooking.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                        columnHeader = 1

                    End If
                Next
                ' Only one of the two branches can write for a column: with orange cells present,
                ' columnHeader is 1; without them, the first test never matches.
                For i = 0 To DataGridView1testbooking.Columns.Count - 1
                    If DataGridView1testbooking.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        If iRow = 1 Then
                            xcelworksheet.Cells(iRow, iCol) = Me.DataGridView1testbooking.Columns(i).HeaderText
                            iCol = iCol + 1
                        End If
                    End If
                    If columnHeader = 0 Then
                        If iRow = 1 Then
                            xcelworksheet.Cells(iRow, iCol) = Me.DataGridView1testbooking.Columns(i).HeaderText
                            iCol = iCol + 1
                        End If
                    End If
                Next
                iCol = 1

                iRow = iRow + 1

                ' Data starts on sheet row 2, and iCol resets to 1 for each grid row; which
                ' columns are exported is decided by the first row's colours alone.
                For count = 0 To DataGridView1testbooking.Rows.Count - 1

                    For i = 0 To Me.DataGridView1testbooking.Columns.Count - 1
                        If DataGridView1testbooking.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                            ' Late-bound comparison with Nothing treats 0 and an empty string as
                            ' equal to Nothing, so those values are written as 0.00 as well.
                            If Me.DataGridView1testbooking.Item(i, count).Value <> Nothing Then
                                xcelworksheet.Cells(iRow, iCol) = Me.DataGridView1testbooking.Item(i, count).Value.ToString()
                                iCol = iCol + 1
                            Else
                                xcelworksheet.Cells(iRow, iCol) = "0.00"
                                iCol = iCol + 1

                            End If
                        End If
                        If columnHeader = 0 Then
                            If Me.DataGridView1testbooking.Item(i, count).Value <> Nothing Then
                                xcelworksheet.Cells(iRow, iCol) = Me.DataGridView1testbooking.Item(i, count).Value.ToString()
                                iCol = iCol + 1
                            Else
                                xcelworksheet.Cells(iRow, iCol) = "0.00"
                                iCol = iCol + 1

                            End If
                        End If
                    Next
                    iCol = 1
                    iRow = iRow + 1

                Next

                'now save workbook to desired path
                xcelworkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Sample_Group_Report.xlsx")
                MessageBox.Show("Export Successfull")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                xcelworksheet = Nothing
                ' Close(False) discards any changes made after SaveAs, and Quit ends the Excel
                ' session whether or not the export succeeded.
                xcelworkbook.Close(False)
                xcelapp.Quit()
                xcelworkbook = Nothing
                xcelapp = Nothing
            End Try
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Test-wise search: the title becomes the chosen test name.
        Me.Label1.Text = cmbtestname.Text
        Me.DataGridView1testbooking.Rows.Clear()
        cmd = New OleDbCommand("select patientname,testname,idno,entrydate,receivetestamt from sampledetails where testname=? and entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1testbooking.Rows.Add(reader(0), " ", reader(1), "", reader(2), reader(3), reader(4))
        End While
        reader.Close()
        ' Only add1, the doctor, the group and the commission are looked up here, so cell 6 keeps
        ' receivetestamt and cells 7 to 14 stay empty; cmbprintformat is not changed.
        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            cmd = New OleDbCommand("select add1,selectdoctor from sampleentry where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(1).Value = reader(0)
                DataGridView1testbooking.Rows(i).Cells(3).Value = reader(1)
            End While
            reader.Close()
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(15).Value = reader(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select testamt from commissionentry where testname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(16).Value = reader(0)
            End While
            reader.Close()
        Next
    End Sub

    Private Sub txtentno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentno.TextChanged

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Group-wise search: the title becomes the chosen group name.
        Me.Label1.Text = txtgroupname.Text
        Me.DataGridView1testbooking.Rows.Clear()
        ' Joins the testname table to filter sample rows by the test group of their test.
        cmd = New OleDbCommand("select s.patientname,s.testname,s.idno,s.entrydate,s.receivetestamt from sampledetails s,testname t where s.testname=t.testname and t.testgroup=? and s.entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", txtgroupname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Seventeen values pre-fill every column, so a row that no later lookup matches still
            ' shows zeros instead of blanks.
            DataGridView1testbooking.Rows.Add(reader(0), " ", reader(1), "", reader(2), reader(3), reader(4), 0, 0, reader(4), 0, 0, 0, 0, 0, 0, 0)
        End While
        reader.Close()
        For i = 0 To DataGridView1testbooking.Rows.Count - 1
            ' The 0 constants zero cells 7 to 9, and otherpaytype goes to cell 13, but the amounts
            ' query replaces cell 13 whenever it returns a row.
            cmd = New OleDbCommand("select add1,selectdoctor,0,0,0,otherpaytype from sampleentry where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(1).Value = reader(0)
                DataGridView1testbooking.Rows(i).Cells(3).Value = reader(1)
                DataGridView1testbooking.Rows(i).Cells(7).Value = reader(2)
                DataGridView1testbooking.Rows(i).Cells(8).Value = reader(3)
                DataGridView1testbooking.Rows(i).Cells(9).Value = reader(4)
                DataGridView1testbooking.Rows(i).Cells(13).Value = reader(5)
            End While
            reader.Close()
            cmd = New OleDbCommand("select testcharge,centerdis,drdis,testcharge-centerdis-drdis,receivetestamt+otherpay,receivetestamt,otherpay,0,0 from sampledetails where idno=" & DataGridView1testbooking.Rows(i).Cells(4).Value & " and testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1testbooking.Rows(i).Cells(6).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(7).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(8).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(9).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(10).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(11).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(12).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1testbooking.Rows(i).Cells(6).Value = reader(0)
                    DataGridView1testbooking.Rows(i).Cells(7).Value = reader(1)
                    DataGridView1testbooking.Rows(i).Cells(8).Value = reader(2)
                    DataGridView1testbooking.Rows(i).Cells(9).Value = reader(3)
                    DataGridView1testbooking.Rows(i).Cells(10).Value = reader(4)
                    DataGridView1testbooking.Rows(i).Cells(11).Value = reader(5)
                    DataGridView1testbooking.Rows(i).Cells(12).Value = reader(6)
                    DataGridView1testbooking.Rows(i).Cells(13).Value = reader(7)
                    DataGridView1testbooking.Rows(i).Cells(14).Value = 0
                    DataGridView1testbooking.Rows(i).Cells(14).Value = reader(3) - reader(4)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(15).Value = reader(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select testamt from commissionentry where testname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.Rows(i).Cells(3).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testbooking.Rows(i).Cells(16).Value = reader(0)
            End While
            reader.Close()
        Next
        ' The group-wise print layout is selected only after the grid is fully loaded.
        cmbprintformat.Text = "samplereportgroupwise"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Changes only the title; the grid is not reloaded, and the new title takes effect on the
        ' next print.
        Me.Label1.Text = "Report All"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Sets the title from the patient type box without filtering the grid.
        Me.Label1.Text = cmbpatienttype.Text
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Sets the title from the collection type box without filtering the grid.
        Me.Label1.Text = cmbcollectiontype.Text
    End Sub
End Class
