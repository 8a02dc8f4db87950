' Handles the pathology dashboard's buttons and menu items: typing in the test-name box fills a
' result grid, and choosing a row loads that test's header, time rows and parameters into a
' test-entry form before showing it. The search, the grid's click and key handlers and Button5
' pass state through Label7, which ends up holding a test row's third column and decides whether
' the regular or the special entry form opens. All database work reuses the shared cmd, reader and
' cnt members, so each reader is closed before the next command replaces it. The other handlers
' open further forms as owned windows of the dashboard, and one button copies the database file to
' a timestamped backup.
Partial Public Class pathodashboard
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Nothing can be loaded without a selected result row, so the handler stops before
        ' touching any other form.
        If DataGridView2testname.CurrentRow Is Nothing Then Exit Sub
        ' Label7 is read again near the end to pick which entry form to show.
        Label7.Text = Convert.ToString(DataGridView2testname.CurrentRow.Cells(2).Value)
        ' Grid column 0 holds the test name and column 1 the test id, matching the order the
        ' search query adds them.
        newtestdone.cmbtestregnumber.Enabled = False
        newtestdone.cmbtestname.Text = DataGridView2testname.CurrentRow.Cells(0).Value
        newtestdone.TextBox1.Text = DataGridView2testname.CurrentRow.Cells(1).Value
        Try

            newtestdone.Label11.Hide()
            newtestdone.DataGridView1.Hide()
            ' Looks the test up by name and overwrites the id, TextBox2 and ComboBox4; if several
            ' rows share the name, the last one read wins.
            cmd = New OleDb.OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", newtestdone.cmbtestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                newtestdone.TextBox1.Text = reader(0)
                newtestdone.TextBox2.Text = reader(8)
                newtestdone.ComboBox4.Text = reader(10)
            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader left open by the failure so the commands that follow can reuse the
            ' shared reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        Try
            ' Emptied first so reopening a test does not append its time rows to the previous
            ' test's rows.
            newtestdone.MaskedTextimetime.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select * from testnamedetail where testid=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", newtestdone.TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Each row gets twelve values: the detail columns are spread out, position 2
                ' starts at 0, and positions 3 and 5 copy the current registration combo texts.
                newtestdone.MaskedTextimetime.Rows.Add(New Object() {reader(0), reader(1), 0, newtestdone.cmbtestregnumber.Text, reader(2), newtestdone.cmbregno.Text, reader(4), reader(3), reader(5), reader(6), reader(7), reader(8)})
                newtestdone.cmbtestname.Select()
            End While
            reader.Close()

            ' For every detail row, column 13 is reset to 0 and then set to 1 when
            ' testnamezeropara has a row for this test id and parameter name whose first column is
            ' not null; with several matches the last one decides.
            For i As Integer = 0 To newtestdone.MaskedTextimetime.Rows.Count - 1


                newtestdone.MaskedTextimetime.Rows.Item(i).Cells(13).Value = 0
                cmd = New OleDb.OleDbCommand("select * from testnamezeropara where testidno=? and parametername=?", cnt)
                cmd.Parameters.AddWithValue("?", newtestdone.TextBox1.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(newtestdone.MaskedTextimetime.Rows.Item(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        newtestdone.MaskedTextimetime.Rows.Item(i).Cells(13).Value = 0
                    Else
                        newtestdone.MaskedTextimetime.Rows.Item(i).Cells(13).Value = 1
                    End If
                End While
                reader.Close()
            Next

            ' Uses the id from the selected grid row rather than TextBox1, which the name lookup
            ' may have replaced.
            cmd = New OleDb.OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView2testname.CurrentRow.Cells(1).Value)


            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Reader columns 2 to 13 fill the first twelve cells and columns 0 and 1 go last;
                ' Label14 and Label15L keep the values from the final row read.
                newtestdone.DataGridView1.Rows.Add(New Object() {reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(0), reader(1)})
                newtestdone.Label14.Text = reader(14)
                newtestdone.Label15L.Text = reader(15)

                newtestdone.txttestsplreport.Show()
                newtestdone.cmbtestname.Select()
            End While
            reader.Close()


            ' The rows are cleared in both branches; only the visibility of the parameter grid,
            ' its labels and the special-report box depends on whether any parameter row was
            ' found.
            If newtestdone.DataGridView1.Rows.Count > 0 Then
                newtestdone.DataGridView1.Rows.Clear()
                newtestdone.Label11.Show()
                newtestdone.DataGridView1.Show()
                newtestdone.DataGridView1.Enabled = True
                newtestdone.Label14.Show()
                newtestdone.Label15L.Show()
                newtestdone.txttestsplreport.Show()
            Else
                newtestdone.DataGridView1.Rows.Clear()
                newtestdone.Label11.Hide()
                newtestdone.DataGridView1.Hide()
                newtestdone.DataGridView1.Enabled = False
                newtestdone.Label14.Hide()
                newtestdone.Label15L.Hide()
                newtestdone.txttestsplreport.Hide()

            End If
            ' A test with no detail rows still gets one row built from its name, id and
            ' registration texts, with zeros elsewhere.
            If newtestdone.MaskedTextimetime.Rows.Count = 0 Then

                newtestdone.MaskedTextimetime.Rows.Add(New Object() {newtestdone.cmbtestname.Text, 0, 0, newtestdone.cmbtestregnumber.Text, newtestdone.TextBox1.Text, newtestdone.cmbregno.Text, 0, 0, 0, 0, 0, 0})
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' A row whose column 1 reads "0000" gets "0000" in column 2, both cells locked and column
        ' 2 shaded brown.
        For i As Integer = 0 To newtestdone.MaskedTextimetime.Rows.Count - 1

            If Convert.ToString(newtestdone.MaskedTextimetime.Rows(i).Cells(1).Value) = "0000" Then
                newtestdone.MaskedTextimetime.Rows(i).Cells(2).Value = "0000"
                newtestdone.MaskedTextimetime.Rows(i).Cells(2).ReadOnly = True
                newtestdone.MaskedTextimetime.Rows(i).Cells(1).ReadOnly = True

                newtestdone.MaskedTextimetime.Rows(i).Cells(2).Style.BackColor = Color.Brown
            End If
        Next

        newtestdone.MaskedTextimetime.Select()

        ' "SPL" in Label7 opens the special form; any other value, including the "0" set by an
        ' empty search, opens the regular form. Owned forms stay above the dashboard and close
        ' with it.
        If Label7.Text = "SPL" Then
            Me.AddOwnedForm(newtestdonespl)
            newtestdonespl.Show()

        Else
            Me.AddOwnedForm(newtestdone)
            newtestdone.Show()

        End If

        ' The parameter grid is refilled after the form is shown, outside the earlier Try, so
        ' errors from these queries are not caught in this method.
        newtestdone.DataGridView1.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView2testname.CurrentRow.Cells(1).Value)


        reader = cmd.ExecuteReader
        While reader.Read = True
            newtestdone.DataGridView1.Rows.Add(New Object() {reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(0), reader(1)})
        End While
        reader.Close()
        ' Only shows the grid; with no rows it keeps whatever visibility the earlier branch set.
        If newtestdone.DataGridView1.Rows.Count > 0 Then

            newtestdone.Label11.Show()
            newtestdone.DataGridView1.Show()
            newtestdone.DataGridView1.Enabled = True

        End If
        ' Re-reads ComboBox4 by the grid row's name, so the last matching testname row decides its
        ' final text.
        cmd = New OleDb.OleDbCommand("select * from testname where testname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2testname.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader
        While reader.Read = True

            newtestdone.ComboBox4.Text = reader(10)
        End While
        reader.Close()

    End Sub

    Private Sub DataGridView2testname_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2testname.CellClick
        ' Reacts only when the first column's cell is the selected one.
        If DataGridView2testname.CurrentRow.Cells(0).Selected = True Then
            GroupBox4.Show()

            DataGridView2testname.Select()
        End If
    End Sub

    Private Sub DataGridView2testname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2testname.CellContentClick
        If DataGridView2testname.CurrentRow.Cells(0).Selected = True Then
            ' This handler and Button5 store the third column in Label7. CellClick and Enter leave
            ' the value set by the search.
            Label7.Text = DataGridView2testname.CurrentRow.Cells(2).Value
            GroupBox4.Show()

            DataGridView2testname.Select()
        End If
    End Sub

    Private Sub DataGridView2testname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2testname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the first column highlights and focuses Button5 so a further press loads
            ' the test, and prefills name and id on the entry form.
            If DataGridView2testname.CurrentRow.Cells(0).Selected = True Then
                GroupBox4.Show()

                Button5.BackColor = Color.GreenYellow
                Button5.Select()

                newtestdone.cmbtestname.Text = DataGridView2testname.CurrentRow.Cells(0).Value
                newtestdone.TextBox1.Text = DataGridView2testname.CurrentRow.Cells(1).Value
            Else


            End If
        Else


        End If
    End Sub

    ''' <summary>
    ''' Opens the entry form and the registration search together, passing the string "newtestdone"
    ''' through the search form's Label6.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        newtestdone.cmbtestregnumber.Enabled = False
        newtestdone.cmbtestname.Text = DataGridView2testname.CurrentRow.Cells(0).Value
        newtestdone.TextBox1.Text = DataGridView2testname.CurrentRow.Cells(1).Value
        Me.AddOwnedForm(newtestdone)
        newtestdone.Show()
        advancesearchreg.Label6.Text = "newtestdone"
        advancesearchreg.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' These two buttons are hidden only on this path; the menu item below shows the same form
        ' without changing their visibility.
        patientduesamtpatho.Button2.Hide()
        patientduesamtpatho.Button6.Hide()
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub PatinetDuesAmtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatinetDuesAmtToolStripMenuItem.Click
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub PendingTestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingTestReportToolStripMenuItem.Click
        Me.AddOwnedForm(testreportpending)
        testreportpending.Show()
    End Sub

    Private Sub cmbtestname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.TextChanged
        ' Runs on every text change, so each keystroke repeats the query.
        Try
            GroupBox4.Show()
            DataGridView2testname.Show()
            DataGridView2testname.Rows.Clear()
            ' Reset so that a search returning no rows leaves Label7 at "0" instead of a value
            ' from an earlier search.
            Label7.Text = 0
            cmd = New OleDb.OleDbCommand("select testname,testid,hindiname from testname where testname like ?", cnt)
            ' The pattern has wildcards on both sides, so "gl" matches any name containing "gl";
            ' empty text matches every non-null name.
            cmd.Parameters.AddWithValue("?", "%" & cmbtestname.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2testname.Rows.Add(New Object() {reader(0), reader(1), reader(2)})
                ' Overwritten for each row, so after the loop Label7 holds the third column of the
                ' last row returned.
                Label7.Text = reader(2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            Dim datestring As String = Application.StartupPath & "\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
            Dim deletefr As String = Application.StartupPath & "\tortanix1.mdb"
            ' The copy is named from the current day, month, year, hour, minute and second joined
            ' by hyphens; File.Copy without the overwrite flag throws when that name already
            ' exists, so two backups within the same second report an error through the message
            ' box.
            IO.File.Copy(deletefr, Application.StartupPath & "\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "-Backup.mdb")

            MsgBox("<- - - Success Backup- - - >")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MultiReportPrint1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiReportPrint1ToolStripMenuItem.Click
        Me.AddOwnedForm(multireportonetime1)


        multireportonetime1.Show()
    End Sub

    Private Sub CollectSampleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollectSampleToolStripMenuItem.Click
        Me.AddOwnedForm(personcollectsample)


        personcollectsample.Show()
    End Sub

    Private Sub PersonNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonNameToolStripMenuItem.Click
        Me.AddOwnedForm(personEntry)


        personEntry.Show()
    End Sub

    Private Sub XRayReportPrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XRayReportPrintToolStripMenuItem.Click
        Me.AddOwnedForm(ultasoundxraypatientwise)


        ultasoundxraypatientwise.Show()
    End Sub

    Private Sub PrintAndEntryReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAndEntryReportToolStripMenuItem.Click
        Me.AddOwnedForm(ultrasoundtestprint)


        ultrasoundtestprint.Show()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no control event reaches it; Button9 is wired to Button9_Click_1
    ''' further down.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WidalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WidalToolStripMenuItem.Click
        Me.AddOwnedForm(newtestdonespl)
        newtestdonespl.Show()
    End Sub

    Private Sub SampleReportAllDateWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportAllDateWiseToolStripMenuItem.Click
        Me.AddOwnedForm(samplereceivereport)
        samplereceivereport.Show()

    End Sub

    Private Sub UpdaeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdaeToolStripMenuItem.Click
        Me.AddOwnedForm(testreportfindingsingle)
        testreportfindingsingle.Show()
        testreportfindingsingle.GroupBox3.Show()
        ' Ticked after the form is shown, so any change handler on that checkbox runs while the
        ' form is already visible.
        testreportfindingsingle.chkupdate.Checked = True
    End Sub

    Private Sub CkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkToolStripMenuItem.Click
        lanviniapathoerp.Show()
    End Sub

    Private Sub pathodashboard_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    Private Sub SampleErrorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleErrorToolStripMenuItem.Click
        Me.AddOwnedForm(sampleerrorsetup)
        sampleerrorsetup.Show()
    End Sub

    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        Me.AddOwnedForm(expensesentryhospital)
        expensesentryhospital.Show()
        ' The update button is hidden on this path, leaving the expense form for new entries only.
        expensesentryhospital.btnupdate.Hide()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Me.AddOwnedForm(expensesreporthospital)
        expensesreporthospital.Show()
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Opens the same report form as the sample report menu item.
        Me.AddOwnedForm(samplereceivereport)
        samplereceivereport.Show()
    End Sub
End Class
