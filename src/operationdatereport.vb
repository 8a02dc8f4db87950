' Lists operation records from the operationdateentry table in a grid, totals their net amounts
' and counts the rows. It filters by today's entry date on load, by an entry-date or
' operation-date range from the buttons, or by a single field while advanced search is on. Each
' query handler follows the same steps: reset the summary boxes, clear the grid, run a
' thirteen-column select through the shared cmd and reader on connection cnt, then add one grid
' row per record while adding column 8 into txtpaidfee. The reader is shared, so each reader is
' closed before the next command is executed. Grid keys open the operationdateentryeye form in
' new, edit or delete mode, and Button1 writes the grid to an Excel workbook on the desktop.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel
Public Class operationdatereport

    ''' <summary>
    ''' Opens the entry form ready for a new record. The first query supplies the next entry number
    ''' as the highest entryno plus one. For example, a highest value of 41 gives 42. An empty table
    ''' makes max return NULL, so 1 is used instead. The second query fills the form's dropdown with
    ''' every existing entry number.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(operationdateentryeye)
        operationdateentryeye.Show()
        ' Clearing the dropdown first keeps repeated clicks from adding the same entry numbers
        ' twice.
        operationdateentryeye.txtentryno.Items.Clear()
        cmd = New OleDbCommand("select max(entryno+1) from operationdateentry", cnt)
        reader = cmd.ExecuteReader
        ' An aggregate max query returns a single row, and that row is NULL only when no rows
        ' match.
        While reader.Read
            If IsDBNull(reader(0)) Then
                operationdateentryeye.txtentryno.Text = 1
            Else
                operationdateentryeye.txtentryno.Text = (reader(0))
            End If
        End While
        ' The shared reader has to be closed before the next ExecuteReader can run on the same
        ' connection.
        reader.Close()
        cmd = New OleDbCommand("select entryno from operationdateentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' A NULL entryno row is not added to the list; it only sets the text to 1.
            If IsDBNull(reader(0)) Then
                operationdateentryeye.txtentryno.Text = 1
            Else
                operationdateentryeye.txtentryno.Items.Add(reader(0))
            End If
        End While
        reader.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides the advanced search panel and copies the company label from the home form. It then
    ''' loads the entries dated on the home form's picker and fills the operation-type and doctor
    ''' combo boxes used by the advanced filters.
    ''' </summary>
    Private Sub operationdatereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        TextBox1.Text = evlazoeyehomepage.Labelcompany.Text
        Try
            ' txtcashfee and txtotherfee are only ever set to zero in this form. Only txtpaidfee
            ' and txttotalreg receive computed values.
            txtpaidfee.Text = 0.0
            txtcashfee.Text = 0
            txtotherfee.Text = 0

            txttotalreg.Text = 0


            DataGridView1registrationrpt.Rows.Clear()


            ' Access date literals are wrapped in # and written month first, which is why the
            ' MM-dd-yyyy format is used. Both bounds are the same picker value, so between, which
            ' includes both ends, returns only the entries for that single day.
            cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where entrydate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Converting column 0 to Date throws on a NULL or non-date value. That exception
                ' ends the loop and goes to the Catch, so the grid keeps only the rows added
                ' before it.
                Dim sno As Date = reader(0)
                ' The argument order must match the grid's column order. Column 12 holds entryno,
                ' and the F4 and Delete handlers read it back by that index.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                ' Builds a running total by parsing the current text with Val and adding the net
                ' amount. For example, 0 + 1500 gives 1500, then + 2500 gives 4000. NULL amounts
                ' are skipped rather than added.
                If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                ' Set again after every added row, so after the loop it holds the grid's final row
                ' count.
                txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

            End While
            reader.Close()

        Catch ex As Exception
            ' Closing a reader left open by the exception lets the combo-box queries below still
            ' execute in this handler.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Fills the operation-type filter with diagnostic names in the OPERATION group. The list
        ' is not cleared first.
        cmd = New OleDbCommand("select diagnosticname from diagnosticname where diagnosticgroup='OPERATION'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmboperationtype.Items.Add(reader(0))
        End While
        reader.Close()


        ' The doctor list is cleared before it is refilled, so it never holds duplicates from this
        ' handler.
        cmrefdrname.Items.Clear()
        cmd = New OleDbCommand("select doctorname from doctornameentry ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmrefdrname.Items.Add(reader(0))
        End While
        reader.Close()



    End Sub

    ''' <summary>
    ''' When cmbshowtype reads "ALL", every record is loaded. Any other value filters by the
    ''' entry-date range from DateTimePicker1from and DateTimePicker1to.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If cmbshowtype.Text = "ALL" Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                ' With no where clause, this returns the whole table, newest entry date first.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry order by entrydate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                ' Both ends of the range are included. The same two pickers also limit every
                ' advanced search query below.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

       
    End Sub

    ''' <summary>
    ''' Works like Button3, but the range filter uses operationdate with its own pair of pickers,
    ''' and the result is sorted by operation date instead of entry date.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComboBox1.Text = "ALL" Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry order by entrydate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                ' DateTimePicker2oppdatefrom and DateTimePicker1oppdateto bound operationdate. The
                ' dates use the same month-first # literal format as the other queries.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where operationdate between #" & DateTimePicker2oppdatefrom.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1oppdateto.Value.ToString("MM-dd-yyyy") & "# order by operationdate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        
    End Sub

    ''' <summary>
    ''' Shows or hides the advanced filter panel. The filter handlers below only query while this
    ''' box is checked.
    ''' </summary>
    Private Sub chkadvsearch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkadvsearch.CheckedChanged
        If chkadvsearch.Checked = True Then
            GroupBox1.Show()
        Else
            GroupBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Runs again on every keystroke, so typing a number triggers one query per character.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0
                DataGridView1registrationrpt.Rows.Clear()


                ' Val turns the text into a number: empty or non-numeric text gives 0, and "12abc"
                ' gives 12. That number is placed directly after like. The entry-date range from
                ' Button3's pickers is applied as well.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where patientregno like " & Val(txtregno.Text) & " and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Filters by bill number in the same way as the registration number handler, again re-querying
    ''' on each keystroke.
    ''' </summary>
    Private Sub txtbillno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbillno.TextChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                ' The bill number is reduced to a number with Val before it is placed in the
                ' query. Empty text therefore becomes 0.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where patientbillno like " & Val(txtbillno.Text) & " and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Filters by patient name on each keystroke, combined with the entry-date range.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                ' OleDb binds ? placeholders by position, so the parameter name added below has no
                ' effect on matching. No wildcard is added to the typed text, so partial matches
                ' depend on wildcards the user types.
                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where patientname like ? and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                cmd.Parameters.AddWithValue("@patientname", txtpatientname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs when an operation type is picked from the list loaded in the Load handler. It matches
    ''' that type exactly within the entry-date range.
    ''' </summary>
    Private Sub cmboperationtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboperationtype.SelectedIndexChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where operationnametype=? and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                ' The combo-box text fills the single positional placeholder for
                ' operationnametype.
                cmd.Parameters.AddWithValue("@operationnametype", cmboperationtype.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Filters by mobile number with like on each keystroke. As with the name filter, only
    ''' wildcards typed by the user give partial matches.
    ''' </summary>
    Private Sub txtmobno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where updatemobno like ? and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                cmd.Parameters.AddWithValue("@updatemobno", txtmobno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs when a referring doctor is picked. It matches refbydoctor exactly within the entry-date
    ''' range.
    ''' </summary>
    Private Sub cmrefdrname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmrefdrname.SelectedIndexChanged
        If chkadvsearch.Checked = True Then
            Try
                txtpaidfee.Text = 0.0
                txtcashfee.Text = 0
                txtotherfee.Text = 0
                txttotalreg.Text = 0


                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno,entrydate,entryno from operationdateentry where refbydoctor=? and  entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entrydate desc", cnt)
                cmd.Parameters.AddWithValue("@refbydoctor", cmrefdrname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim sno As Date = reader(0)
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))

                    If Not IsDBNull(reader(8)) Then txtpaidfee.Text = Val(txtpaidfee.Text) + reader(8)
                    txttotalreg.Text = DataGridView1registrationrpt.Rows.Count()

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Writes the grid to a new workbook: a header row of column titles, then one sheet row per
    ''' grid row. The set of exported columns is decided by the back colour of the cells in grid row
    ''' 0. An empty grid makes Rows(0) throw, which goes to the Catch and shows the message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'excel
        Dim xlexcel As Excel.Application
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet = Nothing
        ' Missing.Value passed to Workbooks.Add asks Excel for a default new workbook.
        Dim misValue As Object = System.Reflection.Missing.Value
        xlexcel = New Excel.Application
        xlWorkBook = xlexcel.Workbooks.Add(misValue)
        ' sgggg is the current sheet row, and countercoloumn is the next sheet column to write.
        ' countercoloumn1 becomes 1 when any column is marked orange in grid row 0.
        Dim sgggg As Integer
        Dim countercoloumn As Integer
        Dim countercoloumn1 As Integer
        Dim rowcounter As Integer

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"
            sgggg = 1
            countercoloumn = 1
            countercoloumn1 = 0
            ' If any cell in grid row 0 is orange, only orange columns are exported; otherwise
            ' every column is. For example, 13 columns with columns 2 and 5 orange give a
            ' two-column sheet.
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    countercoloumn1 = 1
                End If
            Next
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                ' Only one of the two branches below can write for a column. When countercoloumn1
                ' is 0, no cell in row 0 is orange, so the first branch never runs.
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If sgggg = 1 Then
                        xlWorkSheet.Cells(sgggg, countercoloumn) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    countercoloumn = countercoloumn + 1
                End If
                If countercoloumn1 = 0 Then
                    If sgggg = 1 Then
                        xlWorkSheet.Cells(sgggg, countercoloumn) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    countercoloumn = countercoloumn + 1
                End If
            Next
            ' Resets to sheet column 1 and moves to row 2, so data starts under the header.
            countercoloumn = 1
            sgggg = sgggg + 1
            For rowcounter = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For columncounter As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Every row is checked against row 0's colours, so data columns line up with
                    ' the header written above.
                    If DataGridView1registrationrpt.Rows(0).Cells(columncounter).Style.BackColor = Color.Orange Then
                        ' Cells whose value compares equal to Nothing are written as the text
                        ' "0.00" instead of being left blank.
                        If DataGridView1registrationrpt.Rows(rowcounter).Cells(columncounter).Value <> Nothing Then
                            xlWorkSheet.Cells(sgggg, countercoloumn) = DataGridView1registrationrpt.Rows(rowcounter).Cells(columncounter).Value.ToString()
                            countercoloumn = countercoloumn + 1
                        Else
                            xlWorkSheet.Cells(sgggg, countercoloumn) = "0.00"
                            countercoloumn = countercoloumn + 1
                        End If

                    End If
                    If countercoloumn1 = 0 Then
                        If DataGridView1registrationrpt.Rows(rowcounter).Cells(columncounter).Value <> Nothing Then
                            xlWorkSheet.Cells(sgggg, countercoloumn) = DataGridView1registrationrpt.Rows(rowcounter).Cells(columncounter).Value.ToString()
                            countercoloumn = countercoloumn + 1
                        Else
                            xlWorkSheet.Cells(sgggg, countercoloumn) = "0.00"
                            countercoloumn = countercoloumn + 1
                        End If

                    End If
                Next
                ' Returns to column 1 and advances one sheet row for the next grid row.
                countercoloumn = 1
                sgggg = sgggg + 1
            Next


            ' Saves under a fixed file name in the current user's Desktop folder.
            xlWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "OPERATION DATE_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> OPERATION DATE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit in Finally, so the Excel process is closed whether the export
            ' succeeded or failed.
            xlexcel.Quit()
            xlWorkBook = Nothing
            xlexcel = Nothing
        End Try

    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 opens the entry form for a new record, F4 opens the current row for editing, and Delete
    ''' opens it with only the delete button shown.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(operationdateentryeye)
            operationdateentryeye.Show()
            operationdateentryeye.btnndel.Hide()
            operationdateentryeye.btnupdate.Hide()
            operationdateentryeye.btnsave.Show()
            ' The entry number box is disabled, so the next number computed below stays in place
            ' for the new record.
            operationdateentryeye.txtentryno.Enabled = False
            operationdateentryeye.txtentryno.Items.Clear()

            ' Uses the same max-plus-one rule as Button2: an empty table gives 1.
            cmd = New OleDbCommand("select max(entryno+1) from operationdateentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    operationdateentryeye.txtentryno.Text = 1
                Else
                    operationdateentryeye.txtentryno.Text = (reader(0))
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select entryno from operationdateentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    operationdateentryeye.txtentryno.Text = 1
                Else
                    operationdateentryeye.txtentryno.Items.Add(reader(0))
                End If
            End While
            reader.Close()


        End If

        If e.KeyCode = Keys.F4 Then
            ' With no rows, CurrentRow has nothing to read, so the handler stops here.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< Please Select Reg No >")
                Exit Sub
            End If

            Me.AddOwnedForm(operationdateentryeye)
            operationdateentryeye.Show()

            ' Cell 12 is entryno, because of the select's column order. Val turns an empty cell
            ' into 0.
            operationdateentryeye.txtentryno.Text = Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value)

            operationdateentryeye.btnndel.Hide()
            operationdateentryeye.btnupdate.Show()
            operationdateentryeye.btnsave.Hide()

            ' The check box is set and the two entry-form methods are then called, after
            ' txtentryno already holds the selected entry number.
            operationdateentryeye.chkbilledit.Checked = True

            If operationdateentryeye.chkbilledit.Checked = True Then


                operationdateentryeye.operationentryshow()
                operationdateentryeye.patientregnoshow()

            End If

        End If


        If e.KeyCode = Keys.Delete Then
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< Please Select Reg No >")
                Exit Sub
            End If

            Me.AddOwnedForm(operationdateentryeye)
            operationdateentryeye.Show()

            ' Loads the selected row's entry number the same way as F4 before the record is shown.
            operationdateentryeye.txtentryno.Text = Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value)

            operationdateentryeye.btnndel.Hide()
            operationdateentryeye.btnupdate.Show()
            operationdateentryeye.btnsave.Hide()

            operationdateentryeye.chkbilledit.Checked = True

            If operationdateentryeye.chkbilledit.Checked = True Then


                operationdateentryeye.operationentryshow()
                operationdateentryeye.patientregnoshow()

            End If

            ' These visibility calls come after the ones above, so the form ends with only the
            ' delete button visible.
            operationdateentryeye.btnndel.Show()
            operationdateentryeye.btnupdate.Hide()
            operationdateentryeye.btnsave.Hide()
        End If


    End Sub

End Class
