' Recomputes dependent result boxes and steers data entry on this report form. Each TextChanged
' handler picks a formula by the test name in lbltestname (and, for HAEMOGRAM (CBC), the first
' parameter in lblp1), then writes derived values into other boxes. Writing a box's Text raises
' that box's own TextChanged, so one edit can cascade through several handlers. Each KeyDown
' handler follows one pattern. End asks whether to save and calls testreportfill. Enter either
' moves focus to the next box, or, with chkautonexttest checked, queries the group's highest ascno
' on the shared connection and calls testreportfill when this box's position label equals it.
Imports System.Data.OleDb
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val turns blank or non-numeric text into 0, so empty boxes count as zero in every formula
    ''' here.
    ''' </summary>
    Private Sub cmbrst6_TextChanged(sender As Object, e As EventArgs) Handles cmbrst6.TextChanged
        ' Either spelling in lblp1 matches, and only under HAEMOGRAM (CBC).
        If ((lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)") = True Then
            ' The remainder after four percentages, e.g. 60, 30, 6 and 2 sum to 98, so cmbrst9
            ' becomes 2.
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If
        If lbltestname.Text = "HB TC DC" Then
            ' Math.Round without digits rounds to a whole number, with halves going to the even
            ' neighbour: 60+30+4.5+2 = 96.5 rounds to 96, giving 4.
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If
        If lbltestname.Text = "RFT" Then
            ' Unlike the same RFT branch in cmbrst5_TextChanged, this difference is not rounded.
            cmbrst7.Text = Val(cmbrst5.Text) - Val(cmbrst6.Text)
        End If
        If lbltestname.Text = "RFT" And lblp8.Text = "A/G Ratio" Then
            ' Ratio of cmbrst6 to the difference of cmbrst5 and cmbrst6, e.g. 4 / (7 - 4) = 1.33.
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)
        End If
    End Sub

    Private Sub cmbrst5_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrst5.KeyDown

        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbYesNo + MsgBoxStyle.Information) = vbYes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try

                    ' OleDb binds ? parameters by position, so the "?" name only fills the single
                    ' slot. MAX without GROUP BY returns one row, so the loop below runs once.
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read
                        ' Equal means this box holds the group's last test, so the report is
                        ' saved. Otherwise focus advances.
                        If Val(lblasc5.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            ' The reader is closed here because Exit Sub skips the close below.
                            Me.cmbrst6.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

                ' Without auto-next, Enter only moves focus to the next box.
                Me.cmbrst6.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst5_TextChanged(sender As Object, e As EventArgs) Handles cmbrst5.TextChanged
        If ((lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)") = True Then
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If
        If lbltestname.Text = "HB TC DC" Then
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If
        If lbltestname.Text = "CBC Complete" Then
            ' Under CBC Complete this handler overwrites cmbrst5 itself, e.g. 300 / 100 * 10 = 30,
            ' and the nested run recomputes the same text from cmbrst4 and cmbrst2.
            cmbrst5.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst2.Text) * 10, 2)
            ' e.g. cmbrst1 = 12, cmbrst2 = 4 gives 12 / 4 * 10 = 30.
            cmbrst6.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text) * 10, 2)
            ' e.g. cmbrst1 = 12, cmbrst4 = 30 gives 12 / 30 * 100 = 40.
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst4.Text) * 100, 2)
        End If
        If lbltestname.Text = "RFT" Then
            ' Rounded to two places here, while the RFT branch in cmbrst6_TextChanged writes the
            ' raw difference.
            cmbrst7.Text = Math.Round(Val(cmbrst5.Text) - Val(cmbrst6.Text), 2)
        End If
    End Sub

    Private Sub cmbrst12_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrst12.KeyDown

        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbYesNo + MsgBoxStyle.Information) = vbYes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read
                        ' This handler compares lbl12, not an lblasc label, against the group's
                        ' highest ascno.
                        If Val(lbl12.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            Me.cmbrst13.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    ' Closing the reader here keeps the shared reader from staying open when the
                    ' next command runs.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
            Else

                Me.cmbrst13.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst12_TextChanged(sender As Object, e As EventArgs) Handles cmbrst12.TextChanged
        If ((lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)") = True Then
            ' e.g. cmbrst12 = 300, cmbrst2 = 100 gives 300 / 100 * 10 = 30.
            cmbrst13.Text = Math.Round(Val(Val(cmbrst12.Text) / Val(cmbrst2.Text)) * 10, 2)
            ' e.g. cmbrst1 = 12, cmbrst12 = 300 gives 12 / 300 * 100 = 4.
            cmbrst15.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst12.Text)) * 100, 2)

        End If
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst13.Text = Math.Round(Val(cmbrst11.Text) - Val(cmbrst12.Text), 2)

        End If
    End Sub

    Private Sub cmbrst2_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrst2.KeyDown

        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbYesNo + MsgBoxStyle.Information) = vbYes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Only an exact single letter in either case is expanded. Longer text is left as
            ' typed. The expansion also raises cmbrst2_TextChanged, where Val of the word is 0.
            If cmbrst2.Text = "p" Then
                cmbrst2.Text = "POSITIVE"
            End If
            If cmbrst2.Text = "P" Then
                cmbrst2.Text = "POSITIVE"
            End If
            If cmbrst2.Text = "n" Then
                cmbrst2.Text = "NEGATIVE"
            End If
            If cmbrst2.Text = "N" Then
                cmbrst2.Text = "NEGATIVE"
            End If

            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read
                        ' Auto-next check for the second result box. A match saves the report,
                        ' otherwise focus moves to cmbrst3.
                        If Val(lblasc2.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            Me.cmbrst3.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

                Me.cmbrst3.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst2_TextChanged(sender As Object, e As EventArgs) Handles cmbrst2.TextChanged
        If ((lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)") = True Then
            cmbrst13.Text = Math.Round(Val(Val(cmbrst12.Text) / Val(cmbrst2.Text)) * 10, 2)
            ' e.g. cmbrst1 = 12, cmbrst2 = 4 gives 12 / 4 * 10 = 30.
            cmbrst14.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst2.Text)) * 10, 2)
        End If
        If lbltestname.Text = "KFTfull" Then
            ' e.g. 15 / 1.2 = 12.5.
            cmbrst4.Text = Math.Round(Val(cmbrst3.Text) / Val(cmbrst2.Text), 2)

        End If
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' Rounding hides binary remainders: 1.2 - 0.3 evaluates to 0.8999999999999999 and is
            ' shown as 0.9.
            cmbrst3.Text = Math.Round(Val(Val(cmbrst1.Text) - Val(cmbrst2.Text)), 2)
        End If
        If lbltestname.Text = "LIPID PRIOFILE" Then
            ' cmbrst1 minus (cmbrst2 / 5 + cmbrst3), e.g. 200 - (150 / 5 + 40) = 130.
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst5.Text = Val(cmbrst2.Text) / 5
            ' Must follow the cmbrst4 assignment above because it reads that new value, e.g. 130 /
            ' 40 = 3.25.
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)

        End If
        If lbltestname.Text = "PROTHROMBIN TIME [PT]" Then
            ' e.g. 14 / 12 = 1.17.
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)
        End If
        If lbltestname.Text = "Total Protien" Then
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            ' Ratio of cmbrst3 to the difference just placed in cmbrst4, e.g. 4 / (7 - 4) = 1.33.
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If
        If lbltestname.Text = "Bilirubin Total" Then
            cmbrst3.Text = Math.Round(Val(cmbrst1.Text) - Val(cmbrst2.Text), 2)
            ' The comparison runs right after a numeric value was written, so the text converts to
            ' a number. e.g. 0.8 - 0.8 = 0 leaves the box blank.
            If cmbrst3.Text = 0 Then
                cmbrst3.Text = " "
            End If

        End If
    End Sub

    Private Sub cmbrst4_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrst4.KeyDown

        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbYesNo + MsgBoxStyle.Information) = vbYes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read
                        ' Auto-next check for the fourth box. A match saves the report, otherwise
                        ' focus moves to cmbrst5.
                        If Val(lblasc4.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            Me.cmbrst5.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

                Me.cmbrst5.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst4_TextChanged(sender As Object, e As EventArgs) Handles cmbrst4.TextChanged
        If lbltestname.Text = "HB TC DC" Then
            ' Same whole-number remainder as in the cmbrst5 and cmbrst6 handlers, so editing any
            ' of the four inputs refreshes cmbrst8.
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If
        If lbltestname.Text = "LIPID PRIOFILE" Then
            ' Also reached when cmbrst2 or cmbrst3 writes cmbrst4 under the lipid profile, giving
            ' the same value those handlers compute.
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)

        End If
    End Sub

    Private Sub cmbrst3_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrst3.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbYesNo + MsgBoxStyle.Information) = vbYes Then
                testreportfill()
            End If
        End If

        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read
                        ' Auto-next check for the third box. A match saves the report, otherwise
                        ' focus moves to cmbrst4.
                        If Val(lblasc3.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            Me.cmbrst4.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else

                Me.cmbrst4.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst3_TextChanged(sender As Object, e As EventArgs) Handles cmbrst3.TextChanged
        If lbltestname.Text = "ESR" Then
            ' e.g. cmbrst1 = 20, cmbrst3 = 40 gives 10 + 10 = 20.
            cmbrst4.Text = Math.Round(Val(cmbrst1.Text) / 2 + Val(cmbrst3.Text) / 4, 2)
        End If
        If lbltestname.Text = "LIPID PRIOFILE" Then
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            ' e.g. 200 - 40 = 160.
            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)
            ' e.g. 200 / 40 = 5.
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)
            ' Reads the cmbrst4 value written three lines above, so the order matters.
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)


        End If
        If lbltestname.Text = "Total Protien" Then
            ' Same pair of formulas as the Total Protien branch in cmbrst2_TextChanged, so either
            ' input refreshes both results.
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If
    End Sub
End Class
