' Records, edits and prints a patient's treatment chart of vital signs. Button4 or Button1 fills
' DataGridView2 with nine labelled rows for a morning or evening session, and the entered values
' go to treatmententry as one row each, keyed by session, registration number, date and doctor.
' Picking a date lists the registration numbers with entries that day, and picking one of those
' loads the stored rows for editing or deleting. Saving and editing both rebuild reporta from
' clinic header labels, grid rows and patient details, then open printshow. Every query shares the
' connection cnt and the fields cmd and reader, so each reader is closed before the next command
' runs.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class treatmentchartentry
    Private Sub treatmentchartentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picture box, the edit and delete buttons and the first grid start hidden; the
        ' checkboxes and txtentryno's selection reveal them.
        PictureBox1.Hide()


        BTNDELETE.Hide()
        BTNEDIT.Hide()
        DataGridView1.Hide()

        Try
            ' Only the second column of each doctornameentry row is shown in ComboBox1.
            cmd = New OleDb.OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Items.Add(reader.Item(1))

            End While
            reader.Close()

            ' Both ends of the range are the same date, so only registrations dated that day on
            ' homepage's picker match; the third column is the number added to the combo.
            cmd = New OleDb.OleDbCommand("select * from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()


                cmbopdregnumber.Items.Add(reader.Item(2))

            End While
            reader.Close()
            ' Every regno already in treatmententry is appended after today's registrations
            ' without merging, so one number can appear twice in the list.
            cmd = New OleDb.OleDbCommand("select distinct regno from treatmententry order by regno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbopdregnumber.Items.Add(reader.Item(0))
            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

   
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Rebuilding from scratch drops any readings typed earlier; each new row holds only its
        ' label in the first cell, ready for the value cell.
        DataGridView2.Rows.Clear()

        ComboBox2.Text = "MORNING"
        DataGridView2.Rows.Add("B.P.")
        DataGridView2.Rows.Add("Pluse Rate")
        DataGridView2.Rows.Add("chest")
        DataGridView2.Rows.Add("C.V.S.")
        DataGridView2.Rows.Add("C.N.S")
        DataGridView2.Rows.Add("G/C")
        DataGridView2.Rows.Add("Abd")
        DataGridView2.Rows.Add("Temp")
        DataGridView2.Rows.Add("Spo2")


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ComboBox2 is disabled here and Button4 never enables it again, so it stays locked once
        ' the evening chart is chosen.
        ComboBox2.Enabled = False
        DataGridView2.Rows.Clear()

        ComboBox2.Text = "EVENING"
        DataGridView2.Rows.Add("B.P.")
        DataGridView2.Rows.Add("Pluse Rate")
        DataGridView2.Rows.Add("chest")
        DataGridView2.Rows.Add("C.V.S.")
        DataGridView2.Rows.Add("C.N.S")
        DataGridView2.Rows.Add("G/C")
        DataGridView2.Rows.Add("Abd")
        DataGridView2.Rows.Add("Temp")
        DataGridView2.Rows.Add("Spo2")
      

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked = True) Then
            DataGridView1.Show()
        Else
            DataGridView1.Hide()
        End If
    End Sub

    Private Sub txtentryno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtentryno.GotFocus
        ' Opening the drop-down on focus pairs with the date picker's Enter handler, which moves
        ' focus here after refilling the list.
        txtentryno.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Selecting an existing entry switches the form to edit mode: edit and delete become visible
    ''' and the plain save button is hidden.
    ''' </summary>
    Private Sub txtentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.SelectedIndexChanged
        Try

            BTNDELETE.Show()
            BTNEDIT.Show()
            btndone.Hide()

            groupparyinfo1.Show()

            ' The selected value is matched against regid; columns 5, 8 and 2 give name, address
            ' and registration number, and if several rows match the last one wins.
            cmd = NewCommand("select * from registration where regid=?", txtentryno.Text)

            reader = cmd.ExecuteReader
            While reader.Read()
                txtname.Text = reader.Item(5)
                txtaddress1.Text = reader.Item(8)
                txtregno.Text = reader.Item(2)

            End While
            reader.Close()


            DataGridView2.Rows.Clear()
            ' All treatment rows for this number are loaded regardless of date, six columns each;
            ' the doctor and session combos end up showing the values from the last row read.
            cmd = NewCommand("select * from treatmententry where regno=?", txtentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                ComboBox1.Text = reader.Item(5)

                ComboBox2.Text = reader.Item(2)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btndone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndone.Click
        ' A registration number is required before anything is written.
        If (cmbopdregnumber.Text = "") Then
            MsgBox("<-- please select reg no -->")

        ElseIf (MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try

                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1

                    ' A blank reading is stored as 0; a cell holding Nothing also counts as blank
                    ' in VB's string comparison.
                    If DataGridView2.Rows(i).Cells(1).Value = "" Then
                        DataGridView2.Rows(i).Cells(1).Value = 0

                    End If

                    ' Values are positional: label, reading, session, registration number, the
                    ' date as dd-MMM-yyyy text, then doctor. Appending "" turns an empty cell into
                    ' an empty string.
                    cmd = NewCommand("insert into treatmententry values(?,?,?,?,'" & DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy") & "',?)", DataGridView2.Rows(i).Cells(0).Value & "", DataGridView2.Rows(i).Cells(1).Value & "", ComboBox2.Text, cmbopdregnumber.Text, ComboBox1.Text)

                    cmd.ExecuteNonQuery()
                Next

                ' reporta is emptied first so it holds only this chart when the print form reads
                ' it.
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                Dim ja As Integer
                For ja = 0 To DataGridView2.Rows.Count - 1
                    ' Sixteen columns are filled and r15 is skipped: seven clinic header labels
                    ' from homepage, six grid cells, then name, address and age.
                    cmd = NewCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, DataGridView2.Rows(ja).Cells(0).Value & "", DataGridView2.Rows(ja).Cells(1).Value & "", DataGridView2.Rows(ja).Cells(2).Value & "", DataGridView2.Rows(ja).Cells(3).Value & "", DataGridView2.Rows(ja).Cells(4).Value & "", DataGridView2.Rows(ja).Cells(5).Value & "", txtname.Text, txtaddress1.Text, txtage.Text)
                    cmd.ExecuteNonQuery()
                Next

                ' printshow is labelled treatmentchart, made owned by this form and shown.
                printshow.Label1printshow.Text = "treatmentchart"
                Me.AddOwnedForm(printshow)
                printshow.Show()
                ' The registration number and grid are reset so the next patient starts empty.
                cmbopdregnumber.Text = ""
                DataGridView2.Rows.Clear()


                DataGridView2.Rows.Clear()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        If (txtentryno.Text = "") Then
            MsgBox("<-- please select reg no -->")

        ElseIf (MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                ' Editing replaces the day's chart: every row for this number on the chosen date
                ' is deleted, then all grid rows are inserted again.
                cmd = NewCommand("delete from  treatmententry where entrydate between #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and regno=?", txtentryno.Text)
                cmd.ExecuteNonQuery()


                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1

                    If DataGridView2.Rows(i).Cells(1).Value = "" Then
                        DataGridView2.Rows(i).Cells(1).Value = 0

                    End If

                    ' Same insert as saving, but keyed by the number picked in txtentryno.
                    cmd = NewCommand("insert into treatmententry values(?,?,?,?,'" & DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy") & "',?)", DataGridView2.Rows(i).Cells(0).Value & "", DataGridView2.Rows(i).Cells(1).Value & "", ComboBox2.Text, txtentryno.Text, ComboBox1.Text)
                    cmd.ExecuteNonQuery()
                Next

                ' The report is rebuilt as in saving, but this time the form is not cleared
                ' afterwards.
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                Dim ja As Integer
                For ja = 0 To DataGridView2.Rows.Count - 1
                    cmd = NewCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, DataGridView2.Rows(ja).Cells(0).Value & "", DataGridView2.Rows(ja).Cells(1).Value & "", DataGridView2.Rows(ja).Cells(2).Value & "", DataGridView2.Rows(ja).Cells(3).Value & "", DataGridView2.Rows(ja).Cells(4).Value & "", DataGridView2.Rows(ja).Cells(5).Value & "", txtname.Text, txtaddress1.Text, txtage.Text)
                    cmd.ExecuteNonQuery()
                Next

                printshow.Label1printshow.Text = "treatmentchart"
                Me.AddOwnedForm(printshow)
                printshow.Show()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DateTimePicker1opddate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1opddate.KeyDown
        ' Enter refreshes the list of numbers with entries on the chosen date, then moves focus to
        ' txtentryno.
        If e.KeyCode = Keys.Enter Then
            Try
                txtentryno.Items.Clear()
                cmd = New OleDb.OleDbCommand("select distinct regno from treatmententry where entrydate between #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# order by regno asc", cnt)

                reader = cmd.ExecuteReader
                While reader.Read()
                    txtentryno.Items.Add(reader.Item(0))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtentryno.Select()
        End If
    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1opddate.ValueChanged
        Try
            txtentryno.Items.Clear()
            ' Any change of date reloads the list with the same single-day match as the Enter
            ' handler, though here the numbers are left unsorted.
            cmd = New OleDb.OleDbCommand("select distinct regno from treatmententry where entrydate between #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "#", cnt)

            reader = cmd.ExecuteReader
            While reader.Read()
                txtentryno.Items.Add(reader.Item(0))

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbopdregnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbopdregnumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty box widens the list to every registration, not just today's; focus
            ' then moves to the doctor combo either way.
            If (cmbopdregnumber.Text = "") Then
                Try
                    cmbopdregnumber.Items.Clear()
                    cmd = New OleDb.OleDbCommand("select * from registration order by regid asc", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        cmbopdregnumber.Items.Add(reader.Item(2))
                    End While
                    reader.Close()
                   
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ComboBox1.Select()

        Else

        End If
    End Sub

    Private Sub cmbopdregnumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbopdregnumber.SelectedIndexChanged
        Try


            groupparyinfo1.Show()

            ' This fills only the patient details; unlike txtentryno's handler it leaves the
            ' button visibility unchanged.
            cmd = NewCommand("select * from registration where regid=?", cmbopdregnumber.Text)

            reader = cmd.ExecuteReader
            While reader.Read()
                txtname.Text = reader.Item(5)
                txtaddress1.Text = reader.Item(8)
                txtregno.Text = reader.Item(2)

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        If (MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                ' Removes this number's rows for the chosen date only, matching what the edit
                ' handler deletes before reinserting.
                cmd = NewCommand("delete from  treatmententry where entrydate between #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1opddate.Value.ToString("MM-dd-yyyy") & "# and regno=?", txtentryno.Text)
                cmd.ExecuteNonQuery()
                DataGridView2.Rows.Clear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked = True) Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to Button4, so keyboard entry continues to building the morning
            ' chart.
            Button4.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Builds an OleDb command on cnt whose "?" placeholders are bound in order, so the values must
    ''' follow the order of the question marks in sql. Nothing becomes an empty string, so every
    ''' placeholder receives a value.
    ''' </summary>
    Private Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDb.OleDbCommand
        Dim command As New OleDb.OleDbCommand(sql, cnt)
        For Each value As Object In values
            Dim parameterValue As Object = value
            If parameterValue Is Nothing Then parameterValue = ""
            command.Parameters.AddWithValue("?", parameterValue)
        Next
        Return command
    End Function
End Class
