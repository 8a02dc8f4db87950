' Handles keys and text changes in the result boxes cmbrst1, cmbrst6, cmbrst7 and cmbrst8 of the
' test report form. On Enter a handler moves focus to the next result box, or, when
' chkautonexttest is checked and the box's row has the group's highest ascno, saves through
' testreportfill. End asks before saving. F4 in cmbrst1 opens testnameerpedit filled from the
' database. The TextChanged handlers recompute derived results for particular test names. All
' queries share the form-level cmd, reader and cnt, so each reader is closed before the next
' command reuses the reader field.
Imports System.Data.OleDb

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F4 opens and fills the test-name editor, End offers to save, and Enter either advances to
    ''' cmbrst2 or saves when this is the last test in the group.
    ''' </summary>
    Private Sub cmbrst1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst1.KeyDown
        If e.KeyCode = Keys.F4 Then
            If e.KeyCode = Keys.F4 Then
                ' Owning the editor keeps it tied to this form; it is shown first, then its header
                ' fields are reset so values from an earlier opening do not remain.
                Me.AddOwnedForm(testnameerpedit)
                testnameerpedit.Show()
                testnameerpedit.TextBox1.Text = lbltestname.Text
                testnameerpedit.txtgroupname.Text = ""
                testnameerpedit.txtascno.Text = 0
                testnameerpedit.txttitle.Text = ""
                testnameerpedit.txtrate.Text = 0
                testnameerpedit.DataGridView2.Rows.Clear()

                ' The group header is looked up by the first cell of the editor's own
                ' DataGridView1 current row, not by lbltestname. If nothing matches, the fields
                ' keep the blanks and zeros set above.
                cmd = New OleDbCommand("select groupname,id,titlename,rateper from testgroupname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & testnameerpedit.DataGridView1.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    testnameerpedit.txtgroupname.Text = reader(0)
                    testnameerpedit.txtascno.Text = reader(1)
                    testnameerpedit.txttitle.Text = reader(2)
                    testnameerpedit.txtrate.Text = reader(3)
                End While
                reader.Close()


                ' The group name used here is the one just read into txtgroupname. Each grid row
                ' is "Update" followed by the 18 selected columns in order, so Cells(1) is ascno
                ' and Cells(3) is unitname.
                cmd = New OleDbCommand("select ascno,testname,unitname,defultvalue,malevalue,malelower,maleupper,femalevalue,femalelower,femaleupper,malechaildvalue,malechildlower,malechildupper,femalechildvalue,femalechildlower,femalechildupper,remarks1,remarks2 from testnameerp where testgroupname=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("?", testnameerpedit.txtgroupname.Text)
                reader = cmd.ExecuteReader
                While reader.Read

                    testnameerpedit.DataGridView2.Rows.Add("Update", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17))

                End While
                reader.Close()

                ' Finds the next free ascno for the group and header id. For example, a current
                ' maximum of 7 gives 8; when no row matches, max returns NULL and the box is set
                ' to 1.
                cmd = New OleDbCommand("select max(ascno)+1 from testnameerp where testgroupname=? and id=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & testnameerpedit.DataGridView1.CurrentRow.Cells(0).Value)
                cmd.Parameters.AddWithValue("?", Val(testnameerpedit.txtascno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        testnameerpedit.TextBox2.Text = 1
                    Else
                        testnameerpedit.TextBox2.Text = reader(0)
                    End If

                End While
                reader.Close()


                Dim ig As Integer
                For ig = 0 To testnameerpedit.DataGridView2.Rows.Count - 1
                    ' Rows whose unitname cell is exactly "0000" are given a Wheat background.
                    If Convert.ToString(testnameerpedit.DataGridView2.Rows(ig).Cells(3).Value) = "0000" Then
                        testnameerpedit.DataGridView2.Rows(ig).DefaultCellStyle.BackColor = Color.Wheat
                    End If
                Next


            End If
        End If

        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                testreportfill()
            End If

        End If

        ' With auto-next on, Enter compares this row's lblasc1 with the group's highest ascno. For
        ' example, with lblasc1 = 5 and a maximum of 5 the report is saved; with a maximum of 9
        ' focus moves to cmbrst2.
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc1.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst2.Select()
                            ' The reader is closed here because Exit Sub skips the Close after the
                            ' loop.
                            reader.Close()
                            Exit Sub
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst2.Select()
            End If

        End If

    End Sub

    Private Sub cmbrst1_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbrst1.KeyPress


        ' Runs on every key press. It clears DataGridView1 and refills it with each test's
        ' defultvalue for the group in lbltestname, ordered by ascno.
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        cmd = New OleDbCommand("select defultvalue from testnameerp where testgroupname=?  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0))
        End While
        reader.Close()


    End Sub


    Private Sub cmbrst1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst1.TextChanged
        ' A "-" in cmbrst4 or cmbrst11 locks that box against editing.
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

        ' The spellings are grouped, so the test-name check applies to all three of them.
        If (lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN") And lbltestname.Text = "HAEMOGRAM (CBC)" Then


            ' For example, cmbrst1 = 12 and cmbrst2 = 4 give 12/4*10 = 30. An empty or zero
            ' divisor gives Infinity or NaN as text, since Val returns Double.
            Me.cmbrst14.Text = Math.Round(Val(Val(Me.cmbrst1.Text) / Val(Me.cmbrst2.Text)) * 10, 2)


            Me.cmbrst15.Text = Math.Round(Val(Val(Me.cmbrst1.Text) / Val(Me.cmbrst12.Text)) * 100, 2)

        End If
        ' And binds tighter than Or. This branch therefore runs for that lblp1 text whatever
        ' Label5 holds, or when lbltestname is "HEMOGLOBIN" and Label5 is "Hb. %". Example:
        ' cmbrst1 = 12 gives 84.
        If lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Or lbltestname.Text = "HEMOGLOBIN" And Label5.Text = "Hb. %" Then

            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)

            ' Only the exact text "14.6" is forced to 100, instead of 14.6*7 = 102.2.
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100

            End If
        End If
        ' Here only the lbltestname test is paired with Label5, so lblp1 = "HAEMOGLOBIN" or
        ' "HEMOGLOBIN" alone is enough. Several branches can write the same txthbper value.
        If lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lbltestname.Text = "HAEMOGRAM (CBC)" And Label5.Text = "Hb. %" Then

            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2)

            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100

            End If
        End If

        ' Because of precedence, lblp1 = "Haemoglobin" alone satisfies this condition; the other
        ' three checks apply only to "HAEMOGLOBIN". The next branch has the same form.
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
            ' For example, cmbrst1 = 20 and cmbrst3 = 40 give 10 + 10 = 20.
            cmbrst4.Text = Math.Round(Val(cmbrst1.Text) / 2 + Val(cmbrst3.Text) / 4, 2)

        End If

        If lbltestname.Text = "KFTfull" Then
            cmbrst3.Text = Val(cmbrst1.Text) / 2

        End If

        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst3.Text = Val(Val(cmbrst1.Text) - Val(cmbrst2.Text))

        End If

        If lbltestname.Text = "RFT" Then
            cmbrst2.Text = Val(cmbrst1.Text) / 2
        End If

        If lbltestname.Text = "LIPID PRIOFILE" Then
            ' For example, 200, 150 and 50 in cmbrst1 to cmbrst3 give cmbrst4 = 200-(30+50) = 120,
            ' cmbrst6 = 150 and cmbrst7 = 4.
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))

            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)

        End If
        If lbltestname.Text = "PROTHROMBIN TIME [PT]" Then
            ' For example, 14 over 12 gives 1.17.
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)

        End If
        If lbltestname.Text = "Bilirubin Total" Then
            cmbrst3.Text = Val(cmbrst1.Text) - Val(cmbrst2.Text)
            ' The text is compared with 0.0 as a number, so a difference of exactly zero is shown
            ' as a blank.
            If cmbrst3.Text = 0.0 Then
                cmbrst3.Text = " "
            End If
        End If

        If lbltestname.Text = "HBA1C" Then
            ' For example, cmbrst1 = 6 gives about 172.2 - 46.7 = 125.5, left unrounded.
            cmbrst2.Text = Val(Val(cmbrst1.Text) * 28.7) - 46.7

        End If

        If lbltestname.Text = "HBA1C (Full)" Then
            cmbrst2.Text = Val((28.7 * Val(Me.cmbrst1.Text))) - 46.7

        End If

    End Sub

    ''' <summary>
    ''' Same key handling as cmbrst1, but it uses lblasc8 and moves to cmbrst9, and there is no F4
    ''' action.
    ''' </summary>
    Private Sub cmbrst8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst8.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call testreportfill()
            End If

        End If

        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc8.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst9.Select()
                            reader.Close()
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
            ' The remainder is shown with at least two digits: a sum of 60+30+3+2 gives "05", 88
            ' gives "12" and 105 gives "-5".
            cmbrst9.Text = Format(100.0 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2), "00.##;-0.##")

        End If
        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst9.Text = Val(Val(cmbrst7.Text) - Val(cmbrst8.Text))

        End If

        If lbltestname.Text = "RFT" Then
            ' Assigning cmbrst8 inside its own TextChanged runs this handler again, but cmbrst5
            ' and cmbrst6 are unchanged, so the value repeats. For example, 100 and 20 give 20/80
            ' = 0.25.
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)

        End If

    End Sub

    ''' <summary>
    ''' Same Enter and End handling, using lblasc7 and moving to cmbrst8.
    ''' </summary>
    Private Sub cmbrst7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst7.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call testreportfill()
            End If

        End If

        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc7.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst8.Select()
                            reader.Close()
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

            ' Unlike the CBC branch for cmbrst8, this result is neither rounded nor formatted: a
            ' sum of 95.5 gives 4.5.
            cmbrst9.Text = 100.0 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
        If lbltestname.Text = "HB TC DC" Then
            ' Math.Round rounds to the nearest integer, with halves going to even, so a sum of
            ' 96.5 becomes 96 and gives 4. Writing cmbrst8 also raises cmbrst8_TextChanged.
            cmbrst8.Text = 100.0 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))

        End If

        If lbltestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' This line sets cmbrst9 from cmbrst7 and cmbrst8, as the LFT branch of
            ' cmbrst8_TextChanged does. With cmbrst7 = 5 and cmbrst8 = 2 this gives cmbrst9 = 3.
            cmbrst9.Text = Math.Round(Val(Val(cmbrst7.Text) - Val(cmbrst8.Text)), 2)


        End If

    End Sub

    ''' <summary>
    ''' Same Enter and End handling, using lblasc6 and moving to cmbrst7.
    ''' </summary>
    Private Sub cmbrst6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst6.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call testreportfill()
            End If

        End If

        If e.KeyCode = Keys.Enter Then


            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Val(lblasc6.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst7.Select()
                            reader.Close()
                            Exit Sub
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst7.Select()

            End If

        End If

    End Sub

End Class
