' Lists patient registrations from the registration table in a grid and keeps a running total of
' paid fees and a registration count beside it. On open it shows the day selected on the home
' page. The buttons reload all records or a date range, and the advanced-search handlers filter by
' one field at a time inside the from/to range. Every loader shares one pattern: zero the totals,
' clear the grid, run the query on the shared cmd, reader and cnt, add one row per record and add
' its fee. Keys on the grid open the registration entry form in a mode chosen by the key, and one
' button writes the grid to an Excel workbook.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
''' <summary>
''' Report form over the registration table. Every query selects the same twelve columns in the same
''' order, so grid column 1 always holds regid and column 8 holds paidfee, which the key handlers
''' and the fee totals rely on.
''' </summary>
Public Class registrationreporteye


    ''' <summary>
    ''' Fills the grid with the registrations for the day chosen on the home page's picker, then
    ''' hides the advanced-search panel.
    ''' </summary>
    Private Sub registrationreporteye_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The sort is requested before any rows exist, because the grid is cleared and refilled
        ' below.
        DataGridView1registrationrpt.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)

        ' Copies the company name shown on the home page form into this report.
        TextBox1.Text = evlazoeyehomepage.Labelcompany.Text

        Try
            ' Resets every total before loading. Only the paid-fee total and the count are changed
            ' again below, so the cash and other fields stay at 0.
            txtpaidfee.Text = 0.0
            txtcashfee.Text = 0
            txtotherfee.Text = 0
            txttotalreg.Text = 0
            Dim newdate As Date
            DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of the BETWEEN are the same picker value, so only registrations dated on
            ' that one day match. The MM-dd-yyyy format puts the month first in the #...# date
            ' literal whatever the machine's regional settings are. Newest regid comes first.
            cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
            reader = cmd.ExecuteReader
            Do While (reader.Read() = True)
                newdate = reader(0)
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                ' Val reads the running total back from the text box, and the record's paidfee is
                ' added to it. For example, "150" plus a fee of 200 gives 350. A null paidfee
                ' makes the addition throw, which ends in the Catch and keeps the rows added so
                ' far.
                txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                ' Updated on every pass, so after the loop it matches the grid's row count.
                txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Closes the reader even when a read or a row add fails part way, so the next query on
            ' the shared reader does not find it still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        ' The panel stays hidden until chkadvsearch is ticked.
        GroupBox1.Hide()

    End Sub

    ''' <summary>
    ''' Shows the advanced-search panel only while the box is ticked. Its filter handlers also test
    ''' the same box, so hiding the panel disables them.
    ''' </summary>
    Private Sub chkadvsearch_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkadvsearch.CheckedChanged
        If chkadvsearch.Checked = True Then
            GroupBox1.Show()
        Else
            GroupBox1.Hide()
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the entry form as an owned form for a new registration, with delete and update hidden.
    ''' This is the same setup as the F3 key apart from re-showing save.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(registrationentryeye)
        registrationentryeye.Show()
        registrationentryeye.btnndel.Hide()
        registrationentryeye.btnupdate.Hide()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' "ALL" loads the whole table with no date filter. Any other choice uses the from/to
        ' pickers as an inclusive range.
        If cmbshowtype.Text = "ALL" Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration order by regid desc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        Else
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                ' The range is inclusive at both ends. When cmbshowtype has copied the to-date
                ' into the from-date, this shows a single day.
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If


    End Sub

   
    ''' <summary>
    ''' Exports the grid to a new Excel workbook on the desktop. If any cell in the first grid row
    ''' has an orange background, only the orange-marked columns are written. Otherwise every column
    ''' is written.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Add
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try

            ' Suppresses Excel prompts, so SaveAs replaces an existing file of the same name
            ' without asking.
            app.DisplayAlerts = False
            oSheet = oBook.ActiveSheet
            oSheet.Name = "ExportedFromDatGrid"
            Dim iRow As Integer = 1
            Dim iCol As Integer = 1
            ' k becomes 1 when at least one column is marked orange in row 0. Marking is read from
            ' the first row only, for the header and every data row.
            Dim k As Integer = 0
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    k = 1
                End If
            Next
            ' Writes the header row. For each column, the orange test and the k = 0 test each
            ' place a header and move right. With k = 0 no cell is orange, so each column is
            ' written once.
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then

                    If iRow = 1 Then
                        oSheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    iCol = iCol + 1
                End If
                If k = 0 Then
                    If iRow = 1 Then
                        oSheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    iCol = iCol + 1
                End If
            Next
            iCol = 1
            ' Data starts on the second sheet row, and iCol restarts at 1 for each row.
            iRow = iRow + 1
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A value that compares equal to Nothing is written as "0.00". Under VB's
                        ' loose Object comparison that covers a missing value, an empty string and
                        ' a numeric zero. So a fee of 0 exports as "0.00" and an age of 35 as
                        ' "35".
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            oSheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            iCol = iCol + 1
                        Else
                            oSheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If

                    End If
                    If k = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            oSheet.Cells(iRow, iCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            iCol = iCol + 1
                        Else
                            oSheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If
                    End If

                Next
                iCol = 1
                iRow = iRow + 1
            Next
            ' Always the same file name on the current user's desktop, so each export overwrites
            ' the one before.
            oBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\REG+OPD_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> REG+OPD REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and failure alike, so the Excel instance started above is shut down.
            ' Then the references are dropped.
            app.Quit()
            oSheet = Nothing
            oBook = Nothing
            app = Nothing
        End Try
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

   
    ''' <summary>
    ''' Opens the entry form in a mode chosen by the key: F3 for new, F6 for print-only, F4 or Enter
    ''' for update, and Delete for delete. Except for F3, the selected row's regid loads that
    ''' registration's date, id and bill number into the entry form's DataGridView3.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Same as Button2 but also re-shows save, which other modes may have hidden on the shared
        ' entry form.
        If e.KeyCode = Keys.F3 Then

            Me.AddOwnedForm(registrationentryeye)
            registrationentryeye.Show()
            registrationentryeye.btnndel.Hide()
            registrationentryeye.btnupdate.Hide()
            registrationentryeye.btnsave.Show()

        ElseIf e.KeyCode = Keys.F6 Then
            ' F6 needs a current row, because the regid is read from it below.
            If DataGridView1registrationrpt.CurrentRow Is Nothing Then
                MsgBox("< Please Select Reg No >")
                Exit Sub
            End If
            Me.AddOwnedForm(registrationentryeye)
            registrationentryeye.Show()
            registrationentryeye.DataGridView3.Show()
            registrationentryeye.DataGridView3.Rows.Clear()
            ' Cells(1) is regid, per the shared column order. Val turns a non-numeric value into
            ' 0, which is then used as the id. The rows are ordered by bill number.
            cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & " order by regbillno asc", cnt)
            reader = cmd.ExecuteReader
            Do While (reader.Read() = True)
                registrationentryeye.DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()
            registrationentryeye.btnndel.Hide()
            registrationentryeye.btnupdate.Hide()
            registrationentryeye.btnsave.Hide()
            ' Print-only mode: every edit button is hidden and GroupBox2 is disabled so the loaded
            ' record can only be printed.
            registrationentryeye.btnpritonly.Show()
            registrationentryeye.GroupBox2.Enabled = False

        ElseIf e.KeyCode = Keys.F4 Then
            ' The guard checks only that the grid has rows. The F6 branch checks for a current row.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< Please Select Reg No >")
            Else

                Me.AddOwnedForm(registrationentryeye)
                registrationentryeye.Show()
                registrationentryeye.DataGridView3.Show()
                registrationentryeye.DataGridView3.Rows.Clear()
                ' Loads the record the same way as F6, then leaves only update visible. Because
                ' the form instance is shared, the buttons set here stay until another mode
                ' changes them.
                cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & " order by regbillno asc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    registrationentryeye.DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
                Loop
                reader.Close()
                registrationentryeye.btnndel.Hide()
                registrationentryeye.btnupdate.Show()
                registrationentryeye.btnsave.Hide()
                

            End If
        ElseIf e.KeyCode = Keys.Enter Then
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< Please Select Reg No >")
            Else

                ' Enter opens the same update mode as F4, with the same rows-exist guard.
                Me.AddOwnedForm(registrationentryeye)
                registrationentryeye.Show()
                registrationentryeye.DataGridView3.Show()
                registrationentryeye.DataGridView3.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & " order by regbillno asc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    registrationentryeye.DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
                Loop
                reader.Close()
                registrationentryeye.btnndel.Hide()
                registrationentryeye.btnupdate.Show()
                registrationentryeye.btnsave.Hide()

            End If
            
        ElseIf e.KeyCode = Keys.Delete Then
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< Please Select Reg No >")
            Else

                ' Delete mode loads the record the same way and shows only the delete button.
                Me.AddOwnedForm(registrationentryeye)
                registrationentryeye.Show()
                registrationentryeye.DataGridView3.Show()
                registrationentryeye.DataGridView3.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & " order by regbillno asc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    registrationentryeye.DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
                Loop
                reader.Close()
                registrationentryeye.btnndel.Show()
                registrationentryeye.btnupdate.Hide()
                registrationentryeye.btnsave.Hide()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Sets the from-date for the chosen show type. With "ALL", Button3 ignores the pickers, but
    ''' the advanced-search handlers still read them.
    ''' </summary>
    Private Sub cmbshowtype_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbshowtype.SelectedIndexChanged
        If cmbshowtype.Text = "ALL" Then
            ' The fixed start widens the from/to range used by the advanced searches.
            DateTimePicker1from.Text = "01/01/2020"
        Else
           
            ' Copies the to-date, so the range becomes a single day.
            DateTimePicker1from.Text = DateTimePicker1to.Text

        End If
    End Sub

 
    Private Sub txtregno_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtregno.KeyPress
    End Sub

    ''' <summary>
    ''' Advanced search by registration number. It reruns the query on every text change, so the
    ''' grid and totals follow each keystroke. It does nothing unless the advanced-search box is
    ''' ticked.
    ''' </summary>
    Private Sub txtregno_TextChanged(sender As Object, e As System.EventArgs) Handles txtregno.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                ' Val of an empty or non-numeric box is 0, so the query then looks for regid 0
                ' inside the picker range.
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where regid=" & Val(txtregno.Text) & " and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same reload pattern, matching the bill number exactly inside the picker range.
    ''' </summary>
    Private Sub txtbillno_TextChanged(sender As Object, e As System.EventArgs) Handles txtbillno.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                ' As with regid, Val maps empty or non-numeric text to 0.
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where regbillno=" & Val(txtbillno.Text) & " and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same reload pattern, matching the patient number exactly within the from/to dates.
    ''' </summary>
    Private Sub txtpatientno_TextChanged(sender As Object, e As System.EventArgs) Handles txtpatientno.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where patientno=" & Val(txtpatientno.Text) & " and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Partial match on patient name within the date range, rebuilt on each change of the text.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(sender As Object, e As System.EventArgs) Handles txtpatientname.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where namepatient like ? and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                ' OleDb binds ? placeholders by position, not by name. The % wildcards on both
                ' sides match the text anywhere in the name. An empty box gives "%%", which
                ' matches every non-null name in the range.
                cmd.Parameters.AddWithValue("@namepatient", "%" & txtpatientname.Text & "%")
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Exact match on the sex column, using the combo's text, inside the date range. It runs
    ''' whenever the selection changes.
    ''' </summary>
    Private Sub cmbpatientgender_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbpatientgender.SelectedIndexChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where sex=? and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                cmd.Parameters.AddWithValue("@sex", cmbpatientgender.Text)
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Partial match on the first mobile number within the date range, using the same positional
    ''' parameter and surrounding % wildcards as the name search.
    ''' </summary>
    Private Sub txtmobno_TextChanged(sender As Object, e As System.EventArgs) Handles txtmobno.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where mob1 like ? and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                cmd.Parameters.AddWithValue("@mob1", "%" & txtmobno.Text & "%")
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Partial match on the first address line within the date range. An empty box matches every
    ''' non-null address.
    ''' </summary>
    Private Sub txtaddress1_TextChanged(sender As Object, e As System.EventArgs) Handles txtaddress1.TextChanged
        If chkadvsearch.Checked Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                Dim newdate As Date
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno,patientno,namepatient,[group],age,sex,paidfee,patienttype,mob1,address1 from registration where address1 like ? and regdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                cmd.Parameters.AddWithValue("@address1", "%" & txtaddress1.Text & "%")
                reader = cmd.ExecuteReader
                Do While (reader.Read() = True)
                    newdate = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub
End Class
