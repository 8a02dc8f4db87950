' Handles keyboard navigation and calculated results for the result boxes cmbrst9 to cmbrst23 on
' the test report form, where each box is paired with an lblasc label. Every KeyDown handler
' follows one pattern. End asks whether to save and calls testreportfill on Yes. Enter either
' moves focus to the next box or, when chkautonexttest is checked, looks up the highest ascno for
' the current test group in testnameerp and saves instead of advancing if this row's label holds
' that number. The non-empty TextChanged handlers fill in derived values only when lbltestname or
' lblp1 matches one exact report title, so each formula applies to a single report layout. All
' handlers share the form's cnt connection and its cmd and reader fields.
Imports System
Imports System.Data
Imports System.Data.OleDb

Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When lblp1 shows "CBC Complete", this treats cmbrst9 to cmbrst13 as shares that add up to
    ''' 100 and turns each share into an amount of the total in cmbrst3. Val turns blank or
    ''' non-numeric text into 0, so empty boxes count as zero rather than failing. By its Handles
    ''' clause this runs when cmbrst13's text changes, so edits to cmbrst3 or cmbrst9 to cmbrst12
    ''' show up only once cmbrst13 changes.
    ''' </summary>
    Private Sub cmbrst13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst13.TextChanged
        If lblp1.Text = "CBC Complete" Then
            ' Whatever was typed into cmbrst13 is replaced by the remainder to 100. It is written
            ' before the amounts, so the last amount uses the new remainder. Example: 60, 30, 5
            ' and 3 in cmbrst9 to cmbrst12 give 100 - 98 = 2.
            cmbrst13.Text = 100 - Val(Val(cmbrst9.Text) + Val(cmbrst10.Text) + Val(cmbrst11.Text) + Val(cmbrst12.Text))
            ' Each amount is cmbrst3 times the matching share divided by 100, rounded to 2 places.
            ' Example: cmbrst3 = 8000 with the shares above gives 4800, 2400, 400 and 240 for
            ' cmbrst14 to cmbrst17.
            cmbrst14.Text = Math.Round((Val(Val(cmbrst3.Text) * Val(cmbrst9.Text)) / 100), 2)
            cmbrst15.Text = Math.Round((Val(Val(cmbrst3.Text) * Val(cmbrst10.Text)) / 100), 2)
            cmbrst16.Text = Math.Round((Val(Val(cmbrst3.Text) * Val(cmbrst11.Text)) / 100), 2)
            cmbrst17.Text = Math.Round((Val(Val(cmbrst3.Text) * Val(cmbrst12.Text)) / 100), 2)
            ' This reads the remainder just written to cmbrst13, so 8000 * 2 / 100 = 160 lands in
            ' cmbrst18.
            cmbrst18.Text = Math.Round((Val(Val(cmbrst3.Text) * Val(cmbrst13.Text)) / 100), 2)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst19. End offers to save. Enter advances to cmbrst20, or saves when
    ''' the automatic option is on and this row is the last of its test group.
    ''' </summary>
    Private Sub cmbrst19_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst19.KeyDown
        ' End shows a Yes/No prompt, and only Yes calls testreportfill; No leaves the form as it
        ' is. The separate Enter check below cannot also fire, because the key code is End.
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        ' Enter is the only other key acted on, and every other key keeps its default behaviour.
        If e.KeyCode = Keys.Enter Then
            ' With chkautonexttest unchecked, Enter just moves focus to cmbrst20 without querying
            ' the database.
            If chkautonexttest.Checked = True Then
                Try
                    ' Fetches the highest ascno in testnameerp for the group named in lbltestname.
                    ' The command is rebuilt on every Enter press and replaces the form's cmd and
                    ' reader fields.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    ' OleDb binds ? placeholders by position, so the parameter name is not matched
                    ' against the SQL. Only the order of the AddWithValue calls matters.
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    ' A MAX aggregate returns a single row, so the loop body runs at most once.
                    While reader.Read
                        ' If lblasc19 differs from the maximum, this is not the group's last row,
                        ' so the reader is closed before focus moves to cmbrst20 and the handler
                        ' exits. Example: a maximum of 24 with lblasc19 showing 19 advances, while
                        ' lblasc19 showing 24 saves.
                        If Val(lblasc19.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst20.Select()
                            Exit Sub
                        Else
                            ' On the group's last row, Enter saves without the confirmation that
                            ' End asks for, and focus is not moved. The reader is closed only
                            ' after the loop ends, which is after testreportfill has returned.
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' Failures from the query or from testreportfill are shown in a message box,
                    ' and the key press then ends with focus where it was.
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst20.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst19.TextChanged

    End Sub

    ''' <summary>
    ''' cmbrst18 follows the same pattern. End offers to save. Enter goes to cmbrst19, or, with
    ''' chkautonexttest checked, saves instead when lblasc18 equals the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst18_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst18.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Example: lblasc18 at 18 against a maximum of 20 moves focus to cmbrst19,
                        ' while a value of 20 saves the report.
                        If Val(lblasc18.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst19.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst19.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Any title other than "BIO-CHEMISTRY REPORT (Full)" leaves cmbrst19 untouched.
    ''' </summary>
    Private Sub cmbrst18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst18.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            ' This is the same difference as in cmbrst17's handler, so editing either input
            ' refreshes cmbrst19. As in that handler, this result is rounded to 2 places.
            cmbrst19.Text = Math.Round(Val(cmbrst17.Text) - Val(cmbrst18.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst11. Enter moves to cmbrst12, and the automatic-save check
    ''' compares lblasc11 with the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst11.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc11.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst12.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst12.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' For the full bio-chemistry report, cmbrst13 becomes cmbrst11 minus cmbrst12, unrounded; for
    ''' example, 7 and 4 give 3. Only edits to cmbrst11 recompute it, so cmbrst12 must be filled
    ''' first; a blank cmbrst12 reads as 0 and cmbrst13 then copies cmbrst11. Changing cmbrst13
    ''' raises its own TextChanged handler, whose formula applies only when lblp1 reads "CBC
    ''' Complete".
    ''' </summary>
    Private Sub cmbrst11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst11.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst13.Text = Val(cmbrst11.Text) - Val(cmbrst12.Text)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst17. Enter moves to cmbrst18, or saves when chkautonexttest is
    ''' checked and lblasc17 matches the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst17_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst17.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc17.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst18.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst18.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Writes cmbrst17 minus cmbrst18 into cmbrst19, rounded to 2 places. Example: 5.678 and 1.2
    ''' give 4.478, shown as 4.48. A blank cmbrst18 reads as 0, so cmbrst19 temporarily mirrors
    ''' cmbrst17 until cmbrst18 is typed.
    ''' </summary>
    Private Sub cmbrst17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst17.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst19.Text = Math.Round(Val(cmbrst17.Text) - Val(cmbrst18.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst9. Enter moves to cmbrst10, and the automatic-save check is keyed
    ''' on lblasc9.
    ''' </summary>
    Private Sub cmbrst9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst9.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc9.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst10.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst10.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' For the LFT title, cmbrst10 is cmbrst8 divided by (cmbrst7 - cmbrst8), rounded to 2 places;
    ''' for example, 1.2 and 0.4 give 0.4 / 0.8 = 0.5. It reads cmbrst7 and cmbrst8 but fires only
    ''' when cmbrst9 changes, so those two must be entered before cmbrst9. Because Val yields
    ''' Doubles, equal cmbrst7 and cmbrst8 give a zero divisor, which produces Infinity or NaN
    ''' rather than an exception.
    ''' </summary>
    Private Sub cmbrst9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst9.TextChanged
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst10.Text = Math.Round(Val(cmbrst8.Text) / Val(Val(cmbrst7.Text) - Val(cmbrst8.Text)), 2)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst10. Enter moves to cmbrst11, and the automatic-save check is
    ''' keyed on lblasc10.
    ''' </summary>
    Private Sub cmbrst10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst10.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' lblasc10 against the group maximum decides between advancing to cmbrst11
                        ' and saving.
                        If Val(lblasc10.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst11.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst11.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst10.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst14. Enter moves to cmbrst15, or saves when lblasc14 holds the
    ''' group's highest ascno and chkautonexttest is checked.
    ''' </summary>
    Private Sub cmbrst14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst14.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc14.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst15.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst15.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst14.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst15. Enter moves to cmbrst16, and the automatic-save check is
    ''' keyed on lblasc15.
    ''' </summary>
    Private Sub cmbrst15_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst15.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc15.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst16.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst16.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst15.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst16. Enter moves to cmbrst17, and the automatic-save check is
    ''' keyed on lblasc16.
    ''' </summary>
    Private Sub cmbrst16_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst16.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc16.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst17.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst17.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst16.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst20. Enter moves to cmbrst21, or saves when chkautonexttest is
    ''' checked and lblasc20 matches the group maximum.
    ''' </summary>
    Private Sub cmbrst20_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst20.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' When lblasc20 is below the maximum, the reader is closed before focus
                        ' leaves, so the next box's Enter press can open a new reader on cnt.
                        If Val(lblasc20.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst21.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst21.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst20.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst21. Enter moves to cmbrst22, and the automatic-save check is
    ''' keyed on lblasc21.
    ''' </summary>
    Private Sub cmbrst21_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst21.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc21.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst22.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst22.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst21.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst22. Enter moves to cmbrst23, and the automatic-save check is
    ''' keyed on lblasc22.
    ''' </summary>
    Private Sub cmbrst22_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst22.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc22.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst23.Select()
                            Exit Sub
                        Else
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst23.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst22.TextChanged

    End Sub

    ''' <summary>
    ''' Keyboard handler for cmbrst23. Enter moves on to cmbrst24, or saves when chkautonexttest is
    ''' checked and lblasc23 equals the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst23_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst23.KeyDown
        If e.KeyCode = Keys.End Then
            Dim w As Boolean
            w = MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If w = True Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc23.Text) <> Val(reader(0)) Then
                            reader.Close()
                            cmbrst24.Select()
                            Exit Sub
                        Else
                            ' Reaching this save means cmbrst23 is the last row of the group, so
                            ' the report is saved without moving on to cmbrst24.
                            Call testreportfill()
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst24.Select()
            End If
        Else
        End If
    End Sub

    Private Sub cmbrst23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst23.TextChanged

    End Sub

End Class
