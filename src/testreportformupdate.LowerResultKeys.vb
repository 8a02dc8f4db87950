' Handles keyboard entry for result boxes cmbrst24 to cmbrst40 on the test report form, plus a
' save button and several pick lists that copy values into result boxes. In each result box, End
' calls testreportfill. Enter moves focus to the next result box unless chkautonexttest is ticked
' and the box's paired lblasc label equals the highest ascno stored for the current test group; in
' that case it calls testreportfill instead. All queries go through the shared cmd and reader
' fields on the connection cnt, keyed by lbltestname.Text, and the handlers close the reader on
' their normal exit paths. Button2 saves first, then reads the group's print format and sets up
' testreportfindingsingle for single or multi printing.
Imports System.Data.OleDb
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key handling for result box 24, the model for every handler down to cmbrst40: End saves, and
    ''' Enter either advances to cmbrst25 or saves when this row carries the last ascno of the
    ''' group.
    ''' </summary>
    Private Sub cmbrst24_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst24.KeyDown
        ' End is the save shortcut; this is the one box in this group that asks for confirmation
        ' first, while cmbrst25 to cmbrst40 save at once.
        If e.KeyCode = Keys.End Then
            ' Only a Yes answer saves; No leaves the entered results as they are, and the Enter
            ' check below cannot match the same key press.
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        ' Keys other than End and Enter do nothing here, so the combo box keeps its default key
        ' behaviour.
        If e.KeyCode = Keys.Enter Then
            ' The auto-next option decides whether Enter may finish the report instead of moving
            ' on; with it off, the database is never queried.
            If chkautonexttest.Checked = True Then
                Try
                    ' MAX without GROUP BY always yields exactly one row, so the loop body runs
                    ' once per Enter press.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    ' OleDb binds parameters by position to the ? placeholder, so the name given
                    ' here is only a label and the order of AddWithValue calls is what matters.
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Val reads the leading number of each side, and empty text gives 0. For
                        ' example, if the group's highest ascno is 12 and lblasc24 shows "12",
                        ' this row is the group's last test and the report is saved. If it shows
                        ' "11", focus moves to cmbrst25.
                        If Val(lblasc24.Text) = Val(reader(0)) Then
                            ' After the save the loop asks for another row, gets False because the
                            ' aggregate has only one, and falls through to the Close below.
                            testreportfill()
                        Else
                            ' Exit Sub skips the Close after the loop, so the reader is closed
                            ' here first; otherwise the shared reader would stay open on cnt when
                            ' the next command on that connection runs.
                            reader.Close()
                            cmbrst25.Select()
                            Exit Sub
                        End If
                    End While
                    ' Closes the reader on the path where the row matched and the report was
                    ' saved.
                    reader.Close()

                Catch ex As Exception
                    ' A failure in the query, the Val conversion or the save is shown as a
                    ' message, and focus stays in this box.
                    MsgBox(ex.Message)
                End Try
            Else
                ' With auto-next off, Enter always advances. Even the group's last row then saves
                ' only through End or Button2.
                cmbrst25.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst24.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 25 pairs with lblasc25 and advances to cmbrst26.
    ''' </summary>
    Private Sub cmbrst25_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst25.KeyDown
        ' No confirmation here, so a stray End press writes the report at once.
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' A match against the group's highest ascno means this is the final test
                        ' row, so the report is saved instead of moving on.
                        If Val(lblasc25.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst26.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst26.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst25.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 26 follows the same rules, comparing lblasc26 and advancing to cmbrst27.
    ''' </summary>
    Private Sub cmbrst26_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst26.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc26.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else

                            ' Closed before leaving, since the Close after the loop is skipped by
                            ' Exit Sub.
                            reader.Close()
                            cmbrst27.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst27.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst26.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 27 compares lblasc27 with the group's highest ascno and otherwise hands focus to
    ''' cmbrst28.
    ''' </summary>
    Private Sub cmbrst27_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst27.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc27.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else

                            reader.Close()
                            cmbrst28.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Else
                cmbrst28.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst27.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 28 pairs with lblasc28; Enter moves to cmbrst29 unless auto-next is on and this
    ''' row is the group's last.
    ''' </summary>
    Private Sub cmbrst28_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst28.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc28.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst29.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst29.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst28.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 29 pairs with lblasc29 and advances to cmbrst30.
    ''' </summary>
    Private Sub cmbrst29_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst29.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc29.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else

                            ' Releasing the reader here keeps cnt free for the next command.
                            reader.Close()
                            cmbrst30.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst30.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst29.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 30 compares lblasc30 and otherwise moves to cmbrst31.
    ''' </summary>
    Private Sub cmbrst30_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst30.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc30.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst31.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst31.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst30.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 31 pairs with lblasc31 and advances to cmbrst32.
    ''' </summary>
    Private Sub cmbrst31_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst31.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc31.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst32.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst32.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst31.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 32 pairs with lblasc32 and advances to cmbrst33.
    ''' </summary>
    Private Sub cmbrst32_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst32.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc32.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst33.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst33.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst32.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 33 pairs with lblasc33 and advances to cmbrst34.
    ''' </summary>
    Private Sub cmbrst33_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst33.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc33.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst34.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst34.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst33.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 34 pairs with lblasc34 and advances to cmbrst35.
    ''' </summary>
    Private Sub cmbrst34_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst34.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc34.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst35.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst35.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst34.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 35 pairs with lblasc35 and advances to cmbrst36.
    ''' </summary>
    Private Sub cmbrst35_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst35.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc35.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst36.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst36.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst35.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 36 pairs with lblasc36 and advances to cmbrst37.
    ''' </summary>
    Private Sub cmbrst36_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst36.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc36.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst37.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst37.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst36.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 37 pairs with lblasc37 and advances to cmbrst38.
    ''' </summary>
    Private Sub cmbrst37_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst37.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc37.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst38.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst38.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst37.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 38 pairs with lblasc38 and advances to cmbrst39.
    ''' </summary>
    Private Sub cmbrst38_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst38.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc38.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst39.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst39.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst38.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 39 pairs with lblasc39 and advances to cmbrst40.
    ''' </summary>
    Private Sub cmbrst39_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst39.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc39.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst40.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst40.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst39.TextChanged

    End Sub
    ''' <summary>
    ''' Result box 40 pairs with lblasc40, and Enter hands focus to cmbrst41 when the row is not the
    ''' group's last.
    ''' </summary>
    Private Sub cmbrst40_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst40.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc40.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst41.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst41.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrst40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst40.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the report, then sets up the testreportfindingsingle form for printing from the test
    ''' group's stored print format and title.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The formula option is switched off and the grid and group box are made visible on the
        ' other form before saving.
        testreportfindingsingle.chkformulaon.Checked = False
        testreportfindingsingle.DataGridView2.Show()

        testreportfindingsingle.GroupBox1.Show()

        testreportfill()
        ' Looks up the print format and title for the current group, using the same
        ' lbltestname.Text key as the result-box handlers.
        cmd = New OleDbCommand("select printfomatename,titlename from testgroupname where groupname=?", cnt)
        cmd.Parameters.AddWithValue("@groupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Only the exact all-upper or all-lower spelling selects the multi format; a
            ' mixed-case value such as "TestPrintSpl" takes the Else branch.
            If reader(0) = "TESTPRINTSPL" Or reader(0) = "testprintspl" Then
                ' The multi format goes with asking before each print, so the checkbox and format
                ' name are always set together.
                chkaskprintonebyone.Checked = True
                testreportfindingsingle.cmbformatname.Text = "testreportmulti"
            Else

                ' Any other format, including an empty one, selects the single testreport layout
                ' with one-by-one prompting off.
                chkaskprintonebyone.Checked = False
                testreportfindingsingle.cmbformatname.Text = "testreport"
            End If
            ' With several matching rows, the last row read sets the format and title. With none,
            ' the checkbox, format name and title keep their previous values.
            lbltesttitlename.Text = "Test Title : " & reader(1)
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Despite its name, this handles combobox0. It copies the pick into cmbrst1 and then blanks
    ''' the pick list, unlike ComboBox1 to ComboBox8, which keep their text.
    ''' </summary>
    Private Sub cmbdefultvalue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combobox0.SelectedIndexChanged
        cmbrst1.Text = combobox0.Text
        combobox0.Text = ""
    End Sub

    ''' <summary>
    ''' Pick list N feeds result box N+1, so ComboBox1 fills cmbrst2.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cmbrst2.Text = ComboBox1.Text
    End Sub

    ''' <summary>
    ''' ComboBox2 fills cmbrst3, and any earlier text there is replaced.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        cmbrst3.Text = ComboBox2.Text
    End Sub

    ''' <summary>
    ''' ComboBox3 fills cmbrst4.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        cmbrst4.Text = ComboBox3.Text
    End Sub

    ''' <summary>
    ''' ComboBox4 fills cmbrst5.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        cmbrst5.Text = ComboBox4.Text
    End Sub

    ''' <summary>
    ''' ComboBox5 fills cmbrst6.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        cmbrst6.Text = ComboBox5.Text
    End Sub

    ''' <summary>
    ''' ComboBox6 fills cmbrst7.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        cmbrst7.Text = ComboBox6.Text
    End Sub

    ''' <summary>
    ''' ComboBox7 fills cmbrst8.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        cmbrst8.Text = ComboBox7.Text
    End Sub

    ''' <summary>
    ''' ComboBox8 fills cmbrst9, the last pick list mapped here.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        cmbrst9.Text = ComboBox8.Text
    End Sub
End Class
