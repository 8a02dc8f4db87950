' Handles keyboard and text events for the result combo boxes cmbrst2 to cmbrst6 and cmbrst12 on
' the report form. Each KeyDown handler follows one pattern. End asks whether to save and calls
' testreportfill. Enter either moves focus to the next result box or, when chkautonexttest is
' ticked and the row's sequence label equals the highest ascno stored for the current test group
' in testnameerp, calls testreportfill instead. Each TextChanged handler recomputes derived boxes
' from the entered values, picking formulas by the text in lbltestname. Writing another box's Text
' raises that box's TextChanged too, so one edit can cascade, such as cmbrst2 updating cmbrst4
' under LIPID PRIOFILE.
Imports System.Data.OleDb
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    Private Sub cmbrst6_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst6.KeyDown
        ' End is a save shortcut. It only saves after the user answers Yes; otherwise nothing
        ' changes and focus stays put.
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        ' Enter either saves or advances to cmbrst7, the next result row, depending on whether
        ' auto-next is on and whether this row is the last one in the test group.
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    ' The command and reader go into the shared cmd and reader variables rather
                    ' than locals, so each handler must close the reader before another command
                    ' runs on cnt. The query is parameterised with the test group shown in
                    ' lbltestname.
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' MAX yields a single row. If this row's sequence number (lblasc6) equals
                        ' the group's highest, the row is the last one, so the report is saved
                        ' instead of moving on. For example, lblasc6 = 6 with a maximum of 6
                        ' saves, while a maximum of 9 moves focus.
                        If Val(lblasc6.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            ' The reader is closed before Exit Sub, because the Close after the
                            ' loop is skipped on this path.
                            reader.Close()
                            cmbrst7.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst7.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst6_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst6.TextChanged

        ' The HAEMOGRAM branch applies only when the first parameter label uses either spelling of
        ' haemoglobin. Val turns blank boxes into 0, so empty rows count as zero in the sum.
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' cmbrst9 takes the remainder to 100 of rows 5 to 8. For example, 60 + 30 + 6 + 2 = 98
            ' gives 2.
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If

        If lbltestname.Text = "HB TC DC" Then
            ' Math.Round with no digit count rounds to a whole number, using round-half-to-even.
            ' For example, 60 + 30 + 5.5 + 2 = 97.5 rounds to 98, giving cmbrst8 = 2.
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))

        End If

        If lbltestname.Text = "RFT" Then
            ' The difference is left unrounded here, so 7.25 - 4.1 shows the full floating-point
            ' result in cmbrst7.
            cmbrst7.Text = Val(cmbrst5.Text) - Val(cmbrst6.Text)

        End If

        If lbltestname.Text = "RFT" And lblp8.Text = "A/G Ratio" Then
            ' Computed as cmbrst6 / (cmbrst5 - cmbrst6), rounded to 2 places. For example, 4 / (7
            ' - 4) = 1.33. It only runs when the eighth parameter label reads "A/G Ratio".
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)

        End If

    End Sub


    Private Sub cmbrst5_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst5.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        ' Same Enter logic as cmbrst6, using lblasc5 and advancing to cmbrst6.
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc5.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            reader.Close()
                            cmbrst6.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst6.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst5_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst5.TextChanged
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If

        If lbltestname.Text = "HB TC DC" Then
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))

        End If

        ' For "CBC Complete", cmbrst5 itself is overwritten along with cmbrst6 and cmbrst7. With
        ' cmbrst1 = 15, cmbrst2 = 5 and cmbrst4 = 45, this gives 45 / 5 * 10 = 90, 15 / 5 * 10 =
        ' 30 and 15 / 45 * 100 = 33.33.
        If lbltestname.Text = "CBC Complete" Then
            cmbrst5.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst2.Text) * 10, 2)
            cmbrst6.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text) * 10, 2)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst4.Text) * 100, 2)
        End If

        If lbltestname.Text = "RFT" Then
            ' Unlike the cmbrst6 handler, this copy of the RFT difference is rounded to 2 places.
            cmbrst7.Text = Math.Round(Val(cmbrst5.Text) - Val(cmbrst6.Text), 2)
        End If

    End Sub


    Private Sub cmbrst12_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst12.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' This row's sequence label is lbl12 rather than an lblasc-named label. On
                        ' a non-final row Enter moves to cmbrst13.
                        If Val(lbl12.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            reader.Close()
                            cmbrst13.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst13.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst12_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst12.TextChanged
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' cmbrst13 = cmbrst12 / cmbrst2 * 10 and cmbrst15 = cmbrst1 / cmbrst12 * 100. For
            ' example, 40 / 5 * 10 = 80 and 13 / 40 * 100 = 32.5. The cmbrst2 handler repeats the
            ' cmbrst13 formula, so editing either input refreshes it.
            cmbrst13.Text = Math.Round(Val(Val(cmbrst12.Text) / Val(cmbrst2.Text)) * 10, 2)
            cmbrst15.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst12.Text)) * 100, 2)
        End If
        If lbltestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            ' cmbrst13 = cmbrst11 - cmbrst12, rounded to 2 places.
            cmbrst13.Text = Math.Round(Val(cmbrst11.Text) - Val(cmbrst12.Text), 2)
        End If
    End Sub


    Private Sub cmbrst2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst2.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Before auto-next runs, single letters are expanded: p or P becomes POSITIVE, and n
            ' or N becomes NEGATIVE. Each assignment also raises cmbrst2_TextChanged.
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
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc2.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            reader.Close()
                            cmbrst3.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst3.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst2_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst2.TextChanged
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' cmbrst14 = cmbrst1 / cmbrst2 * 10. For example, 13 / 5 * 10 = 26.
            cmbrst13.Text = Math.Round(Val(Val(cmbrst12.Text) / Val(cmbrst2.Text)) * 10, 2)
            cmbrst14.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst2.Text)) * 10, 2)
        End If

        If lbltestname.Text = "KFTfull" Then
            cmbrst4.Text = Math.Round(Val(cmbrst3.Text) / Val(cmbrst2.Text), 2)

        End If

        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst3.Text = Math.Round(Val(Val(cmbrst1.Text) - Val(cmbrst2.Text)), 2)
        End If

        If lbltestname.Text = "LIPID PRIOFILE" Then

            ' cmbrst4 = cmbrst1 - (cmbrst2 / 5 + cmbrst3), and cmbrst5 = cmbrst2 / 5. With 200,
            ' 150 and 50, this gives cmbrst5 = 30 and cmbrst4 = 120. Setting cmbrst4 also runs
            ' cmbrst4_TextChanged, which computes cmbrst8 the same way.
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst5.Text = Val(cmbrst2.Text) / 5

            ' This reads cmbrst4, so it must stay after the line that sets cmbrst4. For example,
            ' 120 / 50 = 2.4.
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)
        End If

        If lbltestname.Text = "PROTHROMBIN TIME [PT]" Then
            ' cmbrst5 = cmbrst1 / cmbrst2, rounded to 2 places. For example, 14 / 12 = 1.17.
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)
        End If

        If lbltestname.Text = "Total Protien" Then
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            ' cmbrst5 is cmbrst3 divided by the difference just put into cmbrst4. For example, 7
            ' and 4 give 3 and then 4 / 3 = 1.33.
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If

        If lbltestname.Text = "Bilirubin Total" Then
            cmbrst3.Text = Math.Round(Val(cmbrst1.Text) - Val(cmbrst2.Text), 2)
            ' The string is compared numerically with 0 through implicit conversion. A difference
            ' of exactly 0, such as 0.5 - 0.5, is shown as a blank instead of 0.
            If cmbrst3.Text = 0 Then
                cmbrst3.Text = " "
            End If

        End If
    End Sub


    Private Sub cmbrst4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst4.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc4.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            reader.Close()
                            cmbrst5.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst5.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst4_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst4.TextChanged
        If lbltestname.Text = "HB TC DC" Then
            ' This mirrors the HB TC DC sum in the cmbrst5 and cmbrst6 handlers, so a change in
            ' any of rows 4 to 7 refreshes cmbrst8.
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If

        If lbltestname.Text = "LIPID PRIOFILE" Then

            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)
        End If
    End Sub


    Private Sub cmbrst3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst3.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", vbInformation + vbYesNo) = vbYes Then
                Call testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Same Enter logic, using lblasc3 and advancing to cmbrst4.
                        If Val(lblasc3.Text) = Val(reader(0)) Then
                            Call testreportfill()
                        Else
                            reader.Close()
                            cmbrst4.Select()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst4.Select()
            End If
        Else

        End If
    End Sub


    Private Sub cmbrst3_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbrst3.TextChanged
        If lbltestname.Text = "ESR" Then
            ' cmbrst4 = cmbrst1 / 2 + cmbrst3 / 4. For example, 20 / 2 + 8 / 4 = 12.
            cmbrst4.Text = Math.Round(Val(cmbrst1.Text) / 2 + Val(cmbrst3.Text) / 4, 2)
        End If

        If lbltestname.Text = "LIPID PRIOFILE" Then

            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            ' With cmbrst1 = 200 and cmbrst3 = 50, cmbrst6 = 150 and cmbrst7 = 200 / 50 = 4.
            ' cmbrst8 again uses the freshly set cmbrst4, giving 120 / 50 = 2.4.
            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)

            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)

            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)

        End If

        If lbltestname.Text = "Total Protien" Then
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            ' This uses the same Total Protien formulas as the cmbrst2 handler, so editing either
            ' input keeps cmbrst4 and cmbrst5 current.
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If
    End Sub
End Class
