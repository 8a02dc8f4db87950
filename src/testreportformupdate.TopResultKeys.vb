' Handles key and text events for the first result boxes of a lab test report form, and acts on
' the test name in lbltestname and the first parameter label lblp1. When the text changes, derived
' results are filled in for certain tests, such as the CBC differential remainder, haemoglobin
' percentage, globulin and lipid ratios. Val turns empty or non-numeric boxes into 0. With
' auto-advance on, Enter compares the row's ascno label with the group's highest ascno in
' testnameerp, saving through testreportfill on the last row and otherwise moving focus on. End
' asks before saving, and F4 opens testnameerpedit loaded with the group's rows. Database work
' goes through the form's shared cnt, cmd and reader.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyPress runs before the typed character reaches the box, so the sum uses the text as it was
    ''' before this key. With 60, 30, 5 and 3, cmbrst9 becomes 2.
    ''' </summary>
    Private Sub cmbrst6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    Private Sub cmbrst8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' F4 opens the group editor. End asks to save. Enter either saves or moves to cmbrst2,
    ''' depending on auto-advance and whether this is the group's last row.
    ''' </summary>
    Private Sub cmbrst1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst1.KeyDown
        If e.KeyCode = Keys.F4 Then
            If e.KeyCode = Keys.F4 Then
                ' Making the editor an owned form keeps it above this form and closes it with this
                ' form.
                Me.AddOwnedForm(testnameerpedit)
                testnameerpedit.Show()
                testnameerpedit.TextBox1.Text = lbltestname.Text
                ' The editor's fields are reset first so that values from an earlier group do not
                ' remain if the lookup below finds no row.
                testnameerpedit.txtgroupname.Text = ""
                testnameerpedit.txtascno.Text = 0
                testnameerpedit.txttitle.Text = ""
                testnameerpedit.txtrate.Text = 0
                testnameerpedit.DataGridView2.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select groupname,id,titlename,rateper from testgroupname where groupname=?", cnt)
                ' The group comes from the editor's own DataGridView1 current row, so that grid
                ' needs a current row when F4 is pressed. If several rows match, the last one read
                ' is the one that stays in the fields.
                cmd.Parameters.AddWithValue("?", Convert.ToString(testnameerpedit.DataGridView1.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    testnameerpedit.txtgroupname.Text = reader(0)
                    testnameerpedit.txtascno.Text = reader(1)
                    testnameerpedit.txttitle.Text = reader(2)
                    testnameerpedit.txtrate.Text = reader(3)
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select ascno,testname,unitname,defultvalue,malevalue,malelower,maleupper,femalevalue,femalelower,femaleupper,malechaildvalue,malechildlower,malechildupper,femalechildvalue,femalechildlower,femalechildupper,remarks1,remarks2 from testnameerp where testgroupname=? order by ascno asc", cnt)
                ' This depends on the query above having already set txtgroupname. If nothing
                ' matched, the group name is empty here.
                cmd.Parameters.AddWithValue("?", testnameerpedit.txtgroupname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    testnameerpedit.DataGridView2.Rows.Add("Update", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17))

                Loop
                reader.Close()
                ' OleDb binds "?" markers by the order in which parameters are added, so the group
                ' must be added before the id.
                cmd = New OleDb.OleDbCommand("select max(ascno)+1 from testnameerp where testgroupname=? and id=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(testnameerpedit.DataGridView1.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Val(testnameerpedit.txtascno.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Max over no matching rows returns DBNull, so a group with no rows starts
                    ' numbering at 1.
                    If IsDBNull(reader(0)) Then testnameerpedit.TextBox2.Text = 1 Else testnameerpedit.TextBox2.Text = reader(0)

                Loop
                reader.Close()
                For i = 0 To testnameerpedit.DataGridView2.Rows.Count - 1
                    ' Rows whose unit name (cell 3) is exactly the text "0000" are tinted.
                    If Convert.ToString(testnameerpedit.DataGridView2.Rows(i).Cells(3).Value) = "0000" Then
                        testnameerpedit.DataGridView2.Rows(i).DefaultCellStyle.BackColor = Color.Wheat

                    End If
                Next
            End If
        End If
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        ' Max(ascno) returns a single row, so the loop body runs once. If this row's ascno is the
        ' highest, the report is saved; otherwise the reader is closed before leaving and focus
        ' moves to cmbrst2.
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc1.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst2.Select()
                            Exit Sub
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    ' Any database or conversion error is shown in a message box instead of
                    ' propagating.
                    MsgBox(ex.Message)

                End Try

            Else
                cmbrst2.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each keystroke clears DataGridView1 and refills it with the default values of every
    ''' parameter in the current test group, in ascno order.
    ''' </summary>
    Private Sub cmbrst1_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbrst1.KeyPress
        DataGridView1.Rows.Clear()
        Dim rows As DataGridViewRowCollection
        Dim value(0 To 0) As Object
        DataGridView1.Show()
        cmd = New OleDb.OleDbCommand("select defultvalue from testnameerp where testgroupname=?  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            rows = DataGridView1.Rows
            value(0) = reader(0)
            rows.Add(value)

        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Runs on every edit of cmbrst1 and recomputes each derived value for the matching test. A
    ''' zero or empty divisor gives an infinity or NaN result rather than an exception, because Val
    ''' returns Double.
    ''' </summary>
    Private Sub cmbrst1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst1.TextChanged
        ' A "-" in cmbrst4 or cmbrst11 locks that box against editing. Any other text unlocks it.
        If cmbrst4.Text = "-" Then
            cmbrst4.ReadOnly = True


        Else
            cmbrst4.ReadOnly = False
        End If
        If cmbrst11.Text = "-" Then
            cmbrst11.ReadOnly = True
        Else
            cmbrst11.ReadOnly = False
        End If

        ' Any of the three spellings, on the CBC test only. With cmbrst1 at 12 and cmbrst2 at 4,
        ' cmbrst14 gets 12 / 4 × 10 = 30.
        If (lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            cmbrst14.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst2.Text)) * 10, 2)
            ' With cmbrst1 at 12 and cmbrst12 at 40, cmbrst15 gets 30.
            cmbrst15.Text = Math.Round(Val(Val(cmbrst1.Text) / Val(cmbrst12.Text)) * 100, 2)
        End If
        ' And binds tighter than Or, so this block runs either for the full Hb % label text, or
        ' for the HEMOGLOBIN test when Label5 reads "Hb. %". The blocks below overlap in the same
        ' way, but they all write the same value.
        If lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Or lbltestname.Text = "HEMOGLOBIN" And Label5.Text = "Hb. %" Then
            ' 12 gives 84. Only the exact text "14.6" is replaced with 100, so "14.60" still gives
            ' 102.2.
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lbltestname.Text = "HAEMOGRAM (CBC)" And Label5.Text = "Hb. %" Then
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "TC DC MP" And Label5.Text = "Hb. %" Then
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HB TC DC" And Label5.Text = "Hb. %" Then
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lbltestname.Text = "ESR" Then
            ' With 20 and 40, cmbrst4 gets 10 + 10 = 20.
            cmbrst4.Text = Math.Round(Val(cmbrst1.Text) / 2 + Val(cmbrst3.Text) / 4, 2)
        End If
        If lbltestname.Text = "KFTfull" Then
            cmbrst3.Text = Val(cmbrst1.Text) / 2
        End If
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' With 1.5 and 0.5, cmbrst3 gets 1.
            cmbrst3.Text = Val(Val(cmbrst1.Text) - Val(cmbrst2.Text))
        End If
        If lbltestname.Text = "RFT" Then
            cmbrst2.Text = Val(cmbrst1.Text) / 2
        End If
        If lbltestname.Text = "LIPID PRIOFILE" Then
            ' With 200, 150 and 50, cmbrst4 gets 200 − (30 + 50) = 120, cmbrst6 gets 150 and
            ' cmbrst7 gets 4.
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)
        End If
        If lbltestname.Text = "PROTHROMBIN TIME [PT]" Then
            ' With 14 and 12, the ratio rounds to 1.17.
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)
        End If
        If lbltestname.Text = "Bilirubin Total" Then
            cmbrst3.Text = Val(cmbrst1.Text) - Val(cmbrst2.Text)
            ' The string is compared as a number, so a difference of exactly 0 (for example 1.0
            ' and 1.0) blanks the box instead of showing 0.
            If cmbrst3.Text = 0 Then
                cmbrst3.Text = " "
            End If
        End If
        If lbltestname.Text = "HBA1C" Then
            ' No rounding is applied, so 7 gives about 154.2 and the result may carry many decimal
            ' places. The HBA1C (Full) block uses the same formula.
            cmbrst2.Text = Val(Val(cmbrst1.Text) * 28.7) - 46.7
        End If
        If lbltestname.Text = "HBA1C (Full)" Then
            cmbrst2.Text = Val(28.7 * Val(cmbrst1.Text)) - 46.7
        End If
    End Sub

    ''' <summary>
    ''' Same flow as cmbrst1_KeyDown, but it uses lblasc8 for this row's ascno and moves focus on to
    ''' cmbrst9.
    ''' </summary>
    Private Sub cmbrst8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst8.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc8.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst9.Select()
                            Exit Sub
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try

            Else
                cmbrst9.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst8.TextChanged
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' The remainder is shown with at least two digits, so a sum of 95 shows "05" and a sum
            ' of 105 shows "-5".
            cmbrst9.Text = Format(100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2), "00.##;-0.##")
        End If
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' With 7 and 4, cmbrst9 gets 3.
            cmbrst9.Text = Val(Val(cmbrst7.Text) - Val(cmbrst8.Text))
        End If
        If lbltestname.Text = "RFT" Then
            ' This handler writes its own box, which raises it again if the text changes. The
            ' rerun reads only cmbrst5 and cmbrst6, so it produces the same value. With 10 and 4
            ' the result is 0.67. Equal values divide by zero and give an infinity or NaN text.
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as cmbrst1_KeyDown, but it uses lblasc7 for this row's ascno and moves focus on to
    ''' cmbrst8.
    ''' </summary>
    Private Sub cmbrst7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst7.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc7.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst8.Select()
                            Exit Sub
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try

            Else
                cmbrst8.Select()
            End If
        End If
    End Sub

    Private Sub cmbrst7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst7.TextChanged
        If (lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' Unlike cmbrst8_TextChanged, this remainder is neither rounded nor formatted.
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
        If lbltestname.Text = "HB TC DC" Then
            ' The sum is rounded to a whole number before subtracting, so 60.4 + 30 + 5 + 2 = 97.4
            ' gives 3. Math.Round rounds halves to even, so a sum of 97.5 becomes 98.
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If

        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' Globulin is total protein less albumin, as in cmbrst8_TextChanged: 7 and 4 give 3.
            cmbrst9.Text = Math.Round(Val(Val(cmbrst7.Text) - Val(cmbrst8.Text)), 2)
        End If
    End Sub
End Class
