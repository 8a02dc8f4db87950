' Handles keyboard entry and live calculations for the numbered result combo boxes of the test
' report form. Each KeyDown handler offers to save on the End key. On Enter it either moves focus
' to the next numbered box or, when automatic next-test mode is on and the row's lblasc number
' equals the highest ascno stored for the current test group, saves through testreportfill. A few
' TextChanged handlers fill derived boxes from other boxes. Each of them is gated on the text of
' lbltestname or lblp1, so its formula applies only to one report layout. All handlers read and
' write the form's controls directly, and the KeyDown handlers reuse the cmd, reader and cnt
' variables for their query.
Imports System.Data.OleDb
Imports System
Imports System.Data
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For the CBC Complete layout, cmbrst9 to cmbrst13 are treated as parts of 100. cmbrst13
    ''' becomes whatever cmbrst9 to cmbrst12 leave over, and cmbrst14 to cmbrst18 become each part
    ''' applied to cmbrst3, rounded to two places. For example, cmbrst3 at 8000 with 60, 30, 5 and 3
    ''' gives cmbrst13 2, cmbrst14 4800 and cmbrst18 160. It recomputes only when cmbrst13's own
    ''' text changes, not when cmbrst9 to cmbrst12 are edited.
    ''' </summary>
    Private Sub cmbrst13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst13.TextChanged
        If lblp1.Text = "CBC Complete" Then
            ' Assigning cmbrst13 inside its own TextChanged handler can raise the event again;
            ' that second pass reads the same inputs and writes the same values. Val turns blank
            ' boxes into 0, so an empty form yields 100 here.
            cmbrst13.Text = 100 - Val(Val(cmbrst9.Text) + Val(cmbrst10.Text) + Val(cmbrst11.Text) + Val(cmbrst12.Text))
            ' Each figure is cmbrst3 times the box's share divided by 100, e.g. 8000 × 30 / 100 =
            ' 2400 for cmbrst15.
            cmbrst14.Text = Math.Round(Val(Val(cmbrst3.Text) * Val(cmbrst9.Text)) / 100, 2)
            cmbrst15.Text = Math.Round(Val(Val(cmbrst3.Text) * Val(cmbrst10.Text)) / 100, 2)
            cmbrst16.Text = Math.Round(Val(Val(cmbrst3.Text) * Val(cmbrst11.Text)) / 100, 2)
            cmbrst17.Text = Math.Round(Val(Val(cmbrst3.Text) * Val(cmbrst12.Text)) / 100, 2)
            ' This reads cmbrst13 after the first line of the block has rewritten it, so that
            ' assignment must stay first.
            cmbrst18.Text = Math.Round(Val(Val(cmbrst3.Text) * Val(cmbrst13.Text)) / 100, 2)
        End If
    End Sub

    ''' <summary>
    ''' Enter here advances to cmbrst20 unless automatic next-test mode finds lblasc19 equal to the
    ''' group's highest ascno, in which case the report is saved. Unlike the other KeyDown handlers,
    ''' this one closes the reader in a Finally block.
    ''' </summary>
    Private Sub cmbrst19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst19.KeyDown
        If e.KeyCode = Keys.End Then
            ' End saves only after a Yes to the prompt; the Enter check below still runs but
            ' cannot match the same key.
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            ' With automatic next-test off, Enter just moves focus on; with it on, the database
            ' decides whether this row is the last of the test group.
            If (chkautonexttest.Checked = True) Then
                Try
                    ' OLE DB fills the ? placeholder by position, so the name given to the
                    ' parameter below is not used for matching. max(ascno) without GROUP BY
                    ' returns exactly one row for the group named in lbltestname.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        ' Val on both sides compares numerically, so a label reading 19 matches a
                        ' stored 19. On a match the report is saved at once, without the
                        ' confirmation that the End key asks for.
                        If Val(lblasc19.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            ' Exit Sub leaves inside the loop; the Finally block still closes the
                            ' reader on this path.
                            cmbrst20.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' Errors from the query or from testreportfill are only shown in a message
                    ' box, and focus stays in cmbrst19.
                    MsgBox(ex.Message)
                Finally
                    ' Runs on every exit path, including the early Exit Sub and the normal path
                    ' after the Close above.
                    If reader IsNot Nothing Then reader.Close()
                End Try
            Else
                cmbrst20.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Wired to cmbrst19 but empty, so typing in cmbrst19 triggers no calculation here.
    ''' </summary>
    Private Sub cmbrst19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst19.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst18 advances to cmbrst19 unless lblasc18 matches the group's highest ascno.
    ''' With no Finally block here, the reader is closed explicitly before Exit Sub and after the
    ''' loop.
    ''' </summary>
    Private Sub cmbrst18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst18.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        ' With lblasc18 at 18 and a group maximum of 18 the report is saved; with
                        ' a maximum of 23, focus moves to cmbrst19 instead.
                        If Val(lblasc18.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst19.Select()
                            reader.Close()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' A failure in the query or in the save is reported in a message box and the
                    ' handler ends there without moving focus.
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst19.Select()
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' For the full biochemistry report, cmbrst19 holds cmbrst17 minus cmbrst18. Because the
    ''' cmbrst17 handler writes the same value, editing either operand keeps cmbrst19 current; for
    ''' example, 6.5 and 2.25 give 4.25.
    ''' </summary>
    Private Sub cmbrst18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst18.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            ' Rounded to 2 places, as in the cmbrst17 handler.
            cmbrst19.Text = Math.Round(Val(cmbrst17.Text) - Val(cmbrst18.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' The Enter chain runs from cmbrst11 to cmbrst12; the auto-save test compares lblasc11 with
    ''' the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst11.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc11.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            ' The reader is closed before leaving, because Exit Sub skips the
                            ' Close after the loop.
                            cmbrst12.Select()
                            reader.Close()
                            Exit Sub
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
    ''' For the full biochemistry report, cmbrst13 becomes cmbrst11 minus cmbrst12 without rounding,
    ''' e.g. 200 and 150 give 50. Only a change to cmbrst11 triggers it. Writing cmbrst13 raises
    ''' cmbrst13_TextChanged, which alters nothing further unless lblp1 reads CBC Complete.
    ''' </summary>
    Private Sub cmbrst11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst11.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst13.Text = Val(cmbrst11.Text) - Val(cmbrst12.Text)
        End If

    End Sub

    ''' <summary>
    ''' Enter from cmbrst17 moves to cmbrst18 unless lblasc17 equals the highest ascno for the test
    ''' group, which triggers an immediate save.
    ''' </summary>
    Private Sub cmbrst17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst17.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc17.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst18.Select()
                            reader.Close()
                            Exit Sub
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
    ''' Mirrors the cmbrst18 handler so the difference updates whichever operand changes. Val treats
    ''' a blank cmbrst18 as 0, so cmbrst19 copies cmbrst17 until cmbrst18 is filled.
    ''' </summary>
    Private Sub cmbrst17_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst17.TextChanged
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst19.Text = Math.Round(Val(cmbrst17.Text) - Val(cmbrst18.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' Enter from cmbrst9 moves to cmbrst10 unless lblasc9 equals the group's highest ascno; in
    ''' that case testreportfill runs instead.
    ''' </summary>
    Private Sub cmbrst9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst9.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc9.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst10.Select()
                            reader.Close()
                            Exit Sub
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
    ''' For the liver function layout, cmbrst10 becomes cmbrst8 divided by the difference cmbrst7
    ''' minus cmbrst8, rounded to two places; for example, 7 and 4 give 4 / 3 = 1.33. It recomputes
    ''' when cmbrst9 changes, although the formula reads only cmbrst7 and cmbrst8.
    ''' </summary>
    Private Sub cmbrst9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst9.TextChanged
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' Val yields Doubles, so equal cmbrst7 and cmbrst8 divide by zero without an
            ' exception. The box then shows an infinity or NaN text.
            cmbrst10.Text = Math.Round(Val(cmbrst8.Text) / Val(Val(cmbrst7.Text) - Val(cmbrst8.Text)), 2)
        End If
    End Sub

    ''' <summary>
    ''' Enter from cmbrst10 moves to cmbrst11 unless lblasc10 marks the group's last test.
    ''' </summary>
    Private Sub cmbrst10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst10.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc10.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst11.Select()
                            reader.Close()
                            Exit Sub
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

    ''' <summary>
    ''' Empty, so editing cmbrst10 by hand is not checked against the cmbrst9 calculation.
    ''' </summary>
    Private Sub cmbrst10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst10.TextChanged

    End Sub

    ''' <summary>
    ''' Starts the chain cmbrst14 to cmbrst15 and onward to cmbrst24. Each step compares its own
    ''' lblasc label with the group's highest ascno before moving on.
    ''' </summary>
    Private Sub cmbrst14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst14.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        ' Because the query returns one row, testreportfill runs at most once per
                        ' Enter press.
                        If Val(lblasc14.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst15.Select()
                            reader.Close()
                            Exit Sub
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

    Private Sub cmbrst14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst14.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst15 moves to cmbrst16 unless lblasc15 marks the group's last test.
    ''' </summary>
    Private Sub cmbrst15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst15.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc15.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst16.Select()
                            reader.Close()
                            Exit Sub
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

    Private Sub cmbrst15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst15.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst16 moves to cmbrst17 unless lblasc16 marks the group's last test.
    ''' </summary>
    Private Sub cmbrst16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst16.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc16.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst17.Select()
                            reader.Close()
                            Exit Sub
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

    Private Sub cmbrst16_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst16.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst20 moves to cmbrst21 unless lblasc20 marks the group's last test. cmd and
    ''' reader are reassigned here, replacing whatever the previous handler left in them.
    ''' </summary>
    Private Sub cmbrst20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst20.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc20.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst21.Select()
                            reader.Close()
                            Exit Sub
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

    ''' <summary>
    ''' Empty handler; no calculation depends on cmbrst20 in this class.
    ''' </summary>
    Private Sub cmbrst20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst20.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst21 moves to cmbrst22 unless lblasc21 marks the group's last test.
    ''' </summary>
    Private Sub cmbrst21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst21.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc21.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst22.Select()
                            reader.Close()
                            Exit Sub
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

    Private Sub cmbrst21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst21.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst22 moves to cmbrst23 unless lblasc22 marks the group's last test.
    ''' </summary>
    Private Sub cmbrst22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst22.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc22.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst23.Select()
                            reader.Close()
                            Exit Sub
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

    Private Sub cmbrst22_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst22.TextChanged

    End Sub

    ''' <summary>
    ''' Enter from cmbrst23 moves to cmbrst24 unless lblasc23 equals the group's highest ascno; End
    ''' still asks before saving.
    ''' </summary>
    Private Sub cmbrst23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst23.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Call testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If (chkautonexttest.Checked = True) Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read()
                        If Val(lblasc23.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            ' The reader is closed before Exit Sub so that the next handler can
                            ' run its own query on the same connection.
                            cmbrst24.Select()
                            reader.Close()
                            Exit Sub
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

    ''' <summary>
    ''' Empty handler; editing cmbrst23 triggers no recalculation.
    ''' </summary>
    Private Sub cmbrst23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst23.TextChanged

    End Sub
End Class
