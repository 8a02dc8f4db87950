' Keyboard handlers for the cmbrst24 to cmbrst40 combo boxes move the cursor down the column of
' result boxes and trigger the report save. Enter in box N selects box N+1, unless chkautonexttest
' is checked and lblascN holds the highest ascno stored in testnameerp for the group named in
' lbltestname; in that case testreportfill runs instead and focus stays where it is. End saves at
' once: cmbrst24 asks first, and cmbrst25 saves through Button2_Click. Button2_Click saves and
' then reads the group's print format and title from testgroupname to set the report format on
' testreportfindingsingle. Every lookup reuses the cmd and reader members on the cnt connection,
' and each handler closes its reader before it returns.
Imports System.Data.OleDb
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End and Enter are tested in two separate If blocks. A key event carries a single KeyCode, so
    ''' at most one block acts, and any other key passes through with no effect.
    ''' </summary>
    Private Sub cmbrst24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst24.KeyDown
        If e.KeyCode = Keys.End Then

            ' Only this box asks before saving on End. Answering No leaves the form as it was,
            ' with the caret still in cmbrst24.
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        ' The Else branch below is empty, so this If decides everything the Enter key does here.
        If e.KeyCode = Keys.Enter Then
            ' With auto-next-test unchecked, Enter moves the cursor to cmbrst25 and never touches
            ' the database.
            If chkautonexttest.Checked = True Then
                Try
                    ' MAX without GROUP BY returns exactly one row, even when no testnameerp row
                    ' has this group name, so the loop below runs its body once. With no matching
                    ' rows, that single value is NULL.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    ' OleDb binds ? placeholders by position, not by name, so the @testgroupname
                    ' label is cosmetic. The value that matters is the text of lbltestname.
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Val reads the leading number from each side, so a label of "24" and a
                        ' stored 24 compare equal. For example, if the group's highest ascno is 24
                        ' and lblasc24 shows 24, this is the last test of the group, so the report
                        ' is saved instead of moving on.
                        If Val(lblasc24.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            ' The reader is closed before focus moves, so the next box's handler
                            ' can open its own reader on the same connection.
                            reader.Close()
                            cmbrst25.Select()
                            exit sub
                        End If
                    End While
                    ' This is reached only after the save branch, once Read returns False after
                    ' the single aggregate row.
                    reader.Close()
                Catch ex As Exception
                    ' A failed query or save is only reported in a message box, and focus is not
                    ' moved. If cnt is closed, ExecuteReader throws and ends up here.
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst25.Select()
            End If
        Else

        End If
    End Sub
    Private Sub cmbrst24_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst24.TextChanged
    End Sub
    ''' <summary>
    ''' This handler follows the same Enter flow as cmbrst24. However, End saves with no prompt, and
    ''' both End and the last-test case go through Button2_Click, which also sets the print format
    ''' and title.
    ''' </summary>
    Private Sub cmbrst25_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst25.KeyDown
        If e.KeyCode = Keys.End Then
            Button2_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    ' The maximum is fetched again on every Enter rather than kept, so any change
                    ' to testnameerp or to lbltestname between keystrokes is picked up at once.
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Example: if the group's maximum ascno is 25 and lblasc25 reads 25, the
                        ' full Button2_Click path runs. If lblasc25 reads 7, focus moves on to
                        ' cmbrst26.
                        If Val(lblasc25.Text) = Val(reader.Item(0)) Then
                            ' sender and the KeyEventArgs are passed along as the click arguments,
                            ' and Button2_Click makes no use of either.
                            Button2_Click(sender, e)
                        Else
                            reader.Close()
                            cmbrst26.Select()
                            exit sub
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
    Private Sub cmbrst25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst25.TextChanged
    End Sub
    ''' <summary>
    ''' From this box on, every handler follows one pattern. End calls testreportfill directly.
    ''' Enter moves to the next cmbrst box, unless auto-next-test is on and this row's lblasc label
    ''' equals the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst26.KeyDown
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
                        ' Val returns 0 for empty or non-numeric text, so a blank lblasc26 matches
                        ' only when the stored maximum also reads as 0.
                        If Val(lblasc26.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            ' When the labels differ, focus moves and the handler returns at once,
                            ' without reaching the Close after the loop.
                            cmbrst27.Select()
                            exit sub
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
    Private Sub cmbrst26_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst26.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst27, End saves, and Enter either advances to cmbrst28 or saves when lblasc27 holds
    ''' the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst27_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst27.KeyDown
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
                        ' Example: if the group has tests numbered up to 30, a lblasc27 of 27 does
                        ' not match, so Enter only moves on to cmbrst28.
                        If Val(lblasc27.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst28.Select()
                            exit sub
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
    Private Sub cmbrst27_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst27.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst28, End saves, and Enter either goes to cmbrst29 or saves when this row is the
    ''' group's last by ascno.
    ''' </summary>
    Private Sub cmbrst28_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst28.KeyDown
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
                        If Val(lblasc28.Text) = Val(reader.Item(0)) Then
                            ' When the save runs here, the focus call is skipped, so the caret
                            ' stays on cmbrst28 after testreportfill returns.
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst29.Select()
                            exit sub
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
    Private Sub cmbrst28_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst28.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst29, End saves, and Enter either goes to cmbrst30 or saves when lblasc29 equals the
    ''' group's maximum ascno.
    ''' </summary>
    Private Sub cmbrst29_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst29.KeyDown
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
                        If Val(lblasc29.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst30.Select()
                            exit sub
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
    Private Sub cmbrst29_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst29.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst30, End saves, and Enter either advances to cmbrst31 or saves on the group's last
    ''' test.
    ''' </summary>
    Private Sub cmbrst30_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst30.KeyDown
        If e.KeyCode = Keys.End Then

            testreportfill()

        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    ' The command object is built anew on each Enter and assigned to the shared
                    ' cmd member, replacing whatever command another handler left there.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc30.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst31.Select()
                            exit sub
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
    Private Sub cmbrst30_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst30.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst31, End saves, and Enter either goes to cmbrst32 or saves when lblasc31 holds the
    ''' highest ascno of the group.
    ''' </summary>
    Private Sub cmbrst31_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst31.KeyDown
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
                        If Val(lblasc31.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst32.Select()
                            exit sub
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
    Private Sub cmbrst31_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst31.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst32, End saves, and Enter either goes to cmbrst33 or saves on the group's last
    ''' test.
    ''' </summary>
    Private Sub cmbrst32_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst32.KeyDown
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
                        ' Example: a group whose highest ascno is 32 ends at this row, so Enter
                        ' here saves the report rather than selecting cmbrst33.
                        If Val(lblasc32.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst33.Select()
                            exit sub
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
    Private Sub cmbrst32_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst32.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst33, End saves, and Enter either advances to cmbrst34 or saves when lblasc33 equals
    ''' the group's maximum ascno.
    ''' </summary>
    Private Sub cmbrst33_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst33.KeyDown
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
                        If Val(lblasc33.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst34.Select()
                            exit sub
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
    Private Sub cmbrst33_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst33.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst34, End saves, and Enter either goes to cmbrst35 or saves on the group's last
    ''' test.
    ''' </summary>
    Private Sub cmbrst34_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst34.KeyDown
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
                        If Val(lblasc34.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst35.Select()
                            exit sub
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
    Private Sub cmbrst34_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst34.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst35, End saves, and Enter either goes to cmbrst36 or saves when lblasc35 holds the
    ''' group's highest ascno.
    ''' </summary>
    Private Sub cmbrst35_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst35.KeyDown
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
                        ' Val compares numbers, not text, so "35" and "35.0" are equal here, while
                        ' a non-numeric label reads as 0.
                        If Val(lblasc35.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst36.Select()
                            exit sub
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
    Private Sub cmbrst35_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst35.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst36, End saves, and Enter either advances to cmbrst37 or saves on the group's last
    ''' test.
    ''' </summary>
    Private Sub cmbrst36_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst36.KeyDown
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
                        If Val(lblasc36.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst37.Select()
                            exit sub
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
    Private Sub cmbrst36_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst36.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst37, End saves, and Enter either goes to cmbrst38 or saves when lblasc37 equals the
    ''' group's maximum ascno.
    ''' </summary>
    Private Sub cmbrst37_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst37.KeyDown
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
                        If Val(lblasc37.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst38.Select()
                            exit sub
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
    Private Sub cmbrst37_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst37.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst38, End saves, and Enter either goes to cmbrst39 or saves on the group's last
    ''' test.
    ''' </summary>
    Private Sub cmbrst38_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst38.KeyDown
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
                        If Val(lblasc38.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst39.Select()
                            exit sub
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
    Private Sub cmbrst38_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst38.TextChanged
    End Sub
    ''' <summary>
    ''' For cmbrst39, End saves, and Enter either advances to cmbrst40 or saves when lblasc39 holds
    ''' the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst39_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst39.KeyDown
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
                        If Val(lblasc39.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst40.Select()
                            exit sub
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
    Private Sub cmbrst39_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst39.TextChanged
    End Sub
    ''' <summary>
    ''' cmbrst40 is the last box handled in this group. End saves, and Enter hands focus to cmbrst41
    ''' unless this row is the group's last test.
    ''' </summary>
    Private Sub cmbrst40_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst40.KeyDown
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

                        ' Example: a group with tests numbered up to 40 ends here, so Enter saves.
                        ' A group reaching 45 moves on to cmbrst41.
                        If Val(lblasc40.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst41.Select()
                            exit sub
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
    Private Sub cmbrst40_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst40.TextChanged
    End Sub
    ''' <summary>
    ''' Saves the report, then sets the print format and title label from the testgroupname row for
    ''' the current group. The End key in cmbrst25, and the last-test Enter case there, also come
    ''' through this method.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The formula checkbox on testreportfindingsingle is cleared, and its grid and group box
        ' are shown, before the save runs.
        testreportfindingsingle.chkformulaon.Checked = False
        testreportfindingsingle.DataGridView2.Show()
        testreportfindingsingle.GroupBox1.Show()
        testreportfill()
        ' The format lookup starts only after testreportfill has returned. It reuses the cmd and
        ' reader members, keyed on the same lbltestname text as the ascno queries.
        cmd = New OleDbCommand("select printfomatename,titlename from testgroupname where groupname=?", cnt)
        cmd.Parameters.AddWithValue("@groupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Only the exact all-upper and all-lower spellings match, so a value such as
            ' "TestPrintSpl" falls to the Else branch and gets the testreport format. Because Or
            ' is used rather than OrElse, both comparisons are always evaluated.
            If reader.Item(0) = "TESTPRINTSPL" Or reader.Item(0) = "testprintspl" Then
                ' The special format turns on one-by-one printing and selects the testreportmulti
                ' layout. Any other format turns it off and selects testreport.
                chkaskprintonebyone.Checked = True
                testreportfindingsingle.cmbformatname.Text = "testreportmulti"
            Else
                chkaskprintonebyone.Checked = False
                testreportfindingsingle.cmbformatname.Text = "testreport"
            End If
            ' If several rows match, the last one read sets the checkbox, the format and the
            ' title. If none match, all three keep their previous values.
            lbltesttitlename.Text = "Test Title : " & reader.Item(1)
        End While
        reader.Close()

    End Sub
    ''' <summary>
    ''' Copies the chosen item into cmbrst1, then empties combobox0 so that it is blank for the next
    ''' pick.
    ''' </summary>
    Private Sub cmbdefultvalue_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combobox0.SelectedIndexChanged
        cmbrst1.Text = combobox0.Text
        combobox0.Text = ""
    End Sub
    ''' <summary>
    ''' The helper boxes are offset by one: ComboBox1 fills cmbrst2, and ComboBox3 fills cmbrst4.
    ''' Unlike combobox0, they keep their own text after copying.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cmbrst2.Text = ComboBox1.Text
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        cmbrst3.Text = ComboBox2.Text
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        cmbrst4.Text = ComboBox3.Text
    End Sub
    ''' <summary>
    ''' This method and the three after it have no Handles clause, so a selection reaches them only
    ''' if they are attached to the control's event at run time. They copy into cmbrst5 through
    ''' cmbrst8 in the same offset-by-one way.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst5.Text = ComboBox4.Text
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst6.Text = ComboBox5.Text
    End Sub
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst7.Text = ComboBox6.Text
    End Sub
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst8.Text = ComboBox7.Text
    End Sub
End Class
