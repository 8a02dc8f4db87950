' A Windows form for recording daily progress notes on registered patients in the patinetprogress
' table, and for viewing, editing and deleting them, through OleDb. It can also export a note to
' an Excel copy of a template. Loading fills the doctor, entry-number and registration-number
' lists and proposes the next entry number. Picking a registration number fills in patient details
' from registration and roombooking and lists that patient's notes in the grid. Picking an
' existing entry number switches the form to edit/delete mode. Every query reuses the same cmd and
' reader variables on the connection cnt, so each reader is closed before the next command runs,
' and ExecuteReader needs cnt already open.
Imports System.Data.OleDb
Public Class patientdailyprogressentry
    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' The grid can also be shown without this box, because selecting a registration number or an
    ''' entry number calls DataGridView1.Show() directly.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked) Then
            DataGridView1.Show()
        Else
            DataGridView1.Hide()
        End If
    End Sub

    Private Sub patientdailyprogressentry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The form starts in entry mode: the grid, Edit and Delete stay hidden until an existing
        ' entry is picked in txtentryno.
        DataGridView1.Hide()
        BTNDELETE.Hide()
        BTNEDIT.Hide()
        Try
            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 1 is read by position, so this depends on the column order of
                ' doctornameentry.
                ComboBox1.Items.Add(reader.Item(1))
            End While
            reader.Close()
            cmd = New OleDbCommand("select entryno from patinetprogress", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtentryno.Items.Add(reader.Item(0))
            End While
            reader.Close()
            ' Both bounds are the same homepage date, so only registrations dated that day match.
            ' Dates are written as MM-dd-yyyy inside # delimiters to form date literals in the SQL
            ' text.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & _
                                   "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbopdregnumber.Items.Add(reader.Item(2))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Proposes the next entry number. An empty table gives a NULL maximum, so the number
            ' starts at 1; a current maximum of 41 gives 42.
            cmd = New OleDbCommand("select max(entryno)+1 from patinetprogress", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If (IsDBNull(reader.Item(0))) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Each row overwrites Text, so after the ascending loop the box holds the highest
            ' regid. For example, regids 3, 7 and 12 leave 12.
            cmd = New OleDbCommand("select regid from registration order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbopdregnumber.Text = reader.Item(0)
            End While
            reader.Close()
            ' These regids, from the homepage "to" date through today, are appended after the
            ' items added by the first block, so the list can hold both sets.
            cmd = New OleDbCommand("select regid from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & _
                                   "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbopdregnumber.Items.Add(reader.Item(0))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub btndone_Click(sender As System.Object, e As System.EventArgs) Handles btndone.Click
        Dim openmsgbox1 As Integer
        ' Only a Yes answer writes the row; No leaves the form unchanged.
        openmsgbox1 = MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If (openmsgbox1 = vbYes) Then
            Try
                ' The parameters are positional and must follow the table's column order: entryno,
                ' entrydate, doctorname, progresstime, remarks, regno. The date is stored as
                ' dd-MMM-yyyy text. CDbl throws on non-numeric text, and the Catch reports it.
                cmd = New OleDbCommand("insert into patinetprogress values(?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", CDbl(txtentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                cmd.Parameters.AddWithValue("?", CDbl(cmbopdregnumber.Text))
                cmd.ExecuteNonQuery()
                RichTextBox1doctor.Text = ""

                ' VB converts the numeric text for +, so "42" becomes 43. This runs only after a
                ' successful insert, and the txtentryno drop-down list is not updated with the new
                ' number.
                txtentryno.Text = txtentryno.Text + 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbopdregnumber_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbopdregnumber.KeyDown
        ' Key code 13 is Enter. The patient details load first, then focus moves on with a Tab
        ' keystroke.
        If e.KeyCode = 13 Then
            patientinfoshow()
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbopdregnumber_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbopdregnumber.SelectedIndexChanged
        patientinfoshow()
        Try
            DataGridView1.Rows.Clear()
            DataGridView1.Show()
            ' The five selected columns fill the grid's five columns in the same order.
            cmd = New OleDbCommand("select entrydate,doctorname,progresstime,remarks,regno from patinetprogress where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(cmbopdregnumber.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1.Rows
                    .Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                End With
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every detail field is reset to "-" first. If the registration lookup finds no row, Rows(0)
    ''' throws, the message is shown and the dashes remain instead of another patient's data. The
    ''' query selects 0,0 as placeholders for admit date and bed, which the roombooking lookup then
    ''' overwrites. When there are several bookings, the last row read wins.
    ''' </summary>
    Sub patientinfoshow()
        txtname.Text = "-"
        txtaddress1.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"
        txtregno.Text = "-"
        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"

        lbladmituser.Text = "-"
        Try
            Dim ds As New DataSet
            Dim sqlquery As String = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0 from registration where regid=?"
            Dim da As New OleDbDataAdapter(sqlquery, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", CDbl(cmbopdregnumber.Text))
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")
            txtname.Text = ds.Tables(0).Rows(0).Item(0)
            txtaddress1.Text = ds.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds.Tables(0).Rows(0).Item(3)
            lblgender.Text = ds.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds.Tables(0).Rows(0).Item(5)
            txtregno.Text = ds.Tables(0).Rows(0).Item(6)
            lbladmittdate.Text = ds.Tables(0).Rows(0).Item(7)
            lblbedallno.Text = ds.Tables(0).Rows(0).Item(8)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select dateadmitt,nameofroom,typeofroom,username,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(cmbopdregnumber.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                lbladmittdate.Text = reader.Item(0) & "(" & reader.Item(4) & ")"
                lblbedallno.Text = reader.Item(2) & " / " & reader.Item(1)
                lbladmituser.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception
            ' The shared reader must be closed here, or the next ExecuteReader on cnt would fail
            ' while it is still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BTNEDIT_Click(sender As System.Object, e As System.EventArgs) Handles BTNEDIT.Click
        Dim openmsgbox1 As Integer
        ' Only a Yes answer proceeds; any other answer exits before the update.
        openmsgbox1 = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If (openmsgbox1 = vbYes) Then

        Else
            Exit Sub
        End If
        Try
            ' The SET list and the WHERE clause are bound in order, so the seven parameters are
            ' entryno, the five values, then entryno again. The regno value comes from txtregno,
            ' not from cmbopdregnumber.
            cmd = New OleDbCommand("update patinetprogress set entryno=?,entrydate=?,doctorname=?,progresstime=?,remarks=?,regno=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(txtentryno.Text))
            cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy"))
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", ComboBox2.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
            cmd.Parameters.AddWithValue("?", CDbl(txtregno.Text))
            cmd.Parameters.AddWithValue("?", CDbl(txtentryno.Text))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting an entry switches to edit mode: Edit and Delete are shown and btndone is hidden.
    ''' No handler in this class shows btndone again, so it stays hidden until the form is reopened.
    ''' </summary>
    Private Sub txtentryno_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtentryno.SelectedIndexChanged
        Try
            RichTextBox1doctor.Text = ""
            ComboBox1.Text = ""
            ComboBox2.Text = ""
            BTNDELETE.Show()
            BTNEDIT.Show()
            btndone.Hide()
            cmd = New OleDbCommand("select * from patinetprogress where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(txtentryno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ' Columns are read by position and match the insert order used in btndone_Click.
                ' If entryno is not found, the fields keep the blanks set above.
                DateTimePicker1opddate.Text = reader.Item(1)
                ComboBox1.Text = reader.Item(2)
                ComboBox2.Text = reader.Item(3)
                RichTextBox1doctor.Text = reader.Item(4)
                txtregno.Text = reader.Item(5)
            End While
            reader.Close()
            ' The registration columns are read by position: 5 is name, 8 address, 18 height, 19
            ' weight, and 2 is the registration number that Load also lists in cmbopdregnumber.
            cmd = New OleDbCommand("select * from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(txtregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(5).ToString()
                txtaddress1.Text = reader.Item(8).ToString()
                txtheight.Text = reader.Item(18).ToString()
                txtweight.Text = reader.Item(19).ToString()
                txtregno.Text = reader.Item(2)
            End While
            reader.Close()
            DataGridView1.Rows.Clear()
            DataGridView1.Show()
            ' This refills the grid with every note for the same patient, so the selected entry
            ' appears alongside its siblings.
            cmd = New OleDbCommand("select entrydate,doctorname,progresstime,remarks,regno from patinetprogress where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(txtregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1.Rows
                    .Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                End With
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTNDELETE_Click(sender As System.Object, e As System.EventArgs) Handles BTNDELETE.Click
        Dim openmsgbox1 As Integer
        ' Only a Yes answer deletes; any other answer exits first.
        openmsgbox1 = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If (openmsgbox1 = vbYes) Then

        Else
            Exit Sub
        End If
        Try
            ' This deletes by the entry number in txtentryno. Only the three note fields are
            ' cleared; the grid and the entry list keep the old values until they are reloaded.
            cmd = New OleDbCommand("delete from patinetprogress where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(txtentryno.Text))
            cmd.ExecuteNonQuery()
            ComboBox1.Text = ""
            ComboBox2.Text = ""
            RichTextBox1doctor.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtregno_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        ' On Enter, the grid is rebuilt with the notes for the registration number typed in
        ' txtregno. Non-numeric text makes CDbl throw, and the Catch reports it.
        If e.KeyCode = 13 Then
            Try
                DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select entrydate,doctorname,progresstime,remarks,regno from patinetprogress where regno=?", cnt)
                cmd.Parameters.AddWithValue("?", CDbl(txtregno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    With DataGridView1.Rows
                        .Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    End With
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtregno_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1opddate.ValueChanged

    End Sub

    ''' <summary>
    ''' Exports the current note by copying the template to P-&lt;registration number&gt;.xlsx under
    ''' EXPORT_FILE. It then opens that copy in a visible Excel instance, writes the header and
    ''' patient cells, and saves it.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If (cmbopdregnumber.Text = "") Then
            MsgBox("<-- Please Select Patient Reg No -->")
            cmbopdregnumber.Select()
            Exit Sub
        End If
        Dim res As String = My.Application.Info.DirectoryPath
        Try
            ' If the template is missing or the copy fails, the handler stops before Excel is
            ' started.
            FileCopy(Application.StartupPath + "\EXPORT_FILE\patientprogressnotes.xlsx", Application.StartupPath + "\EXPORT_FILE\P-" & cmbopdregnumber.Text & ".xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim xlApp As New Microsoft.Office.Interop.Excel.ApplicationClass

        xlApp.Visible = True
        xlApp.Workbooks.Add()

        Dim xlbook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Open(Application.StartupPath + "\EXPORT_FILE\P-" & cmbopdregnumber.Text & ".xlsx")
        Dim xlsheet As Microsoft.Office.Interop.Excel.Worksheet = xlbook.Worksheets(1)
        Dim colsactqty, colspytqty As Decimal
        colsactqty = 0
        colspytqty = 0
        Dim j As Integer = 6
        ' Fixed cells: rows 2–4 hold the homepage company lines, rows 7–10 the patient details,
        ' and row 14 the note text.
        xlsheet.Cells(2, 2).value = homepage.Labelcompany.Text
        xlsheet.Cells(3, 2).value = homepage.Labeladd1.Text
        xlsheet.Cells(4, 2).value = homepage.Labeladd2.Text
        xlsheet.Cells(7, 2).value = "Patient Name : " & txtname.Text
        xlsheet.Cells(8, 2).value = "Patient Add  : " & txtaddress1.Text
        xlsheet.Cells(9, 2).value = "Age / Gender : " & lblgender.Text
        xlsheet.Cells(10, 2).value = "Reg No & Date: " & txtregno.Text & " / " & DateTimePicker1opddate.Text
        xlsheet.Cells(14, 2).value = RichTextBox1doctor.Text

        ' Alerts are turned off so that Save writes over the copied file without prompting.
        xlApp.DisplayAlerts = False

        xlbook.Save()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If (cmbopdregnumber.Text = "") Then
            MsgBox("<-- Please Select Patient Reg No -->")
            cmbopdregnumber.Select()
            Exit Sub
        End If
        ' This opens the file written by Button1. Button1 builds the path from
        ' Application.StartupPath while this one uses homepage.Label6path, so both must name the
        ' same folder. The file must have been exported first for this registration number.
        System.Diagnostics.Process.Start(homepage.Label6path.Text & "\EXPORT_FILE\P-" & cmbopdregnumber.Text & ".xlsx")
    End Sub
End Class
