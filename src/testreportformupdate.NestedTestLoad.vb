' Fills the nested test entry screen of testreportformupdate from the testnameerp and
' testgroupname tables over the shared OleDb connection cnt. shownesttest hides the result
' GroupBoxes, runs the datashow routines of the gender branch whose exact text matches txtgender
' on testreportfindingsingle (if any does), and then prefills or tints result boxes by test name.
' testload builds the result rows on testreportfindingsingle, adds the print format, title and
' test-name list, highlights rows coded "0000", and closes this form when Label7 still reads 0.
' The cmbrst13 key handler saves on End; on Enter it either saves at the group's last ascno or
' moves focus to cmbrst14. All queries reuse the form-level cmd and reader fields, so the code
' closes a reader before the next query reassigns it.
Imports System.Data.OleDb

Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the screen by hiding the GroupBoxes below, then runs the datashow routines for the
    ''' current gender. The Try covers the whole body, so an exception at any step stops the
    ''' remaining steps and is shown in a message box.
    ''' </summary>
    Sub shownesttest()
        Try

            ' Each box is hidden before the gender branch runs, so a box from an earlier test
            ' stays hidden unless a later step in this call shows it again.
            GroupBox1.Hide()
            GroupBox2.Hide()
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox6.Hide()
            GroupBox7.Hide()
            GroupBox8.Hide()
            GroupBox99.Hide()
            GroupBox1010.Hide()
            GroupBox1111.Hide()
            GroupBox12.Hide()
            GroupBox1313.Hide()
            GroupBox1414.Hide()
            GroupBox1515.Hide()
            GroupBox17.Hide()
            GroupBox18.Hide()
            GroupBox19.Hide()
            GroupBox20.Hide()
            GroupBox21.Hide()
            GroupBox22.Hide()
            GroupBox23.Hide()
            GroupBox24.Hide()
            GroupBox25.Hide()
            GroupBox26.Hide()
            GroupBox27.Hide()
            GroupBox28.Hide()
            GroupBox29.Hide()
            GroupBox30.Hide()
            GroupBox31.Hide()
            GroupBox32.Hide()
            GroupBox33.Hide()
            GroupBox34.Hide()
            GroupBox35.Hide()
            GroupBox36.Hide()
            GroupBox37.Hide()
            GroupBox38.Hide()
            GroupBox39.Hide()
            GroupBox40.Hide()
            GroupBox41.Hide()
            GroupBox42.Hide()
            GroupBox43.Hide()
            GroupBox44.Hide()
            GroupBox45.Hide()
            GroupBox46.Hide()
            GroupBox47.Hide()
            GroupBox48.Hide()
            ' Label3 gets the number of rows in the test selection grid; the Integer becomes text
            ' by implicit conversion, so 3 rows gives "3".
            Label3.Text = testreportfindingsingle.DataGridView1selecttest.RowCount
            ' Gender matching is exact. Only "Male" or "MALE" enter this branch, while "male" or "
            ' Male" match no branch at all and no datashow routine runs. The four branches cannot
            ' overlap because their texts differ.
            If testreportfindingsingle.txtgender.Text = "Male" Or testreportfindingsingle.txtgender.Text = "MALE" Then
                datashow1()
                datashow2()
                datashow3()
                datashow4()
                datashow5()
                datashow6()
                datashow7()
                datashow8()
                datashow9()
                datashow10()
                datashow11()
                datashow12()
                datashow13()
                datashow14()
                datashow15()
                datashow16()
                datashow17()
                datashow18()
                datashow19()
                datashow20()
                datashow21()
                datashow22()
                datashow23()
                datashow24()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow33()
                datashow35()
                datashow34()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()

            End If
            If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then
                datashow1fe()
                datashow2fe()
                datashow3fe()
                datashow4fe()
                datashow5fe()
                datashow6fe()
                datashow7fe()
                datashow8fe()
                datashow9fe()
                datashow10fe()
                datashow11fe()
                datashow12fe()
                datashow13fe()
                datashow14fe()
                datashow15fe()
                datashow16fe()
                datashow17fe()
                datashow18fe()
                datashow19fe()
                datashow20fe()
                datashow21fe()
                datashow22fe()
                datashow23fe()
                datashow24fe()
                datashow25fe()
                datashow26fe()
                datashow27fe()
                datashow28fe()
                datashow29fe()
                datashow30fe()
                datashow31fe()
                datashow32fe()
                datashow33fe()
                datashow33fe()
                datashow34fe()
                datashow35fe()
                datashow36fe()
                datashow37fe()
                datashow38fe()
                datashow39fe()
                datashow40fe()
                datashow41fe()
                datashow42fe()
                datashow43fe()
                datashow44fe()
                datashow45fe()
                datashow46fe()
                datashow47fe()
                datashow48fe()

            End If

            ' The child branches accept only the exact texts "Child Male" and "Child Female" with
            ' this capitalisation.
            If testreportfindingsingle.txtgender.Text = "Child Male" Then
                datashow1malechild()
                datashow2malechild()
                datashow3malechild()
                datashow4malechild()
                datashow5malechild()
                datashow6malechild()
                datashow7malechild()
                datashow8malechild()
                datashow9malechild()
                datashow10malechild()
                datashow11malechild()
                datashow12malechild()
                datashow13malechild()
                datashow14malechild()
                datashow15malechild()
                datashow16malechild()
                datashow17malechild()
                datashow18malechild()
                datashow19malechild()
                datashow20malechild()
                datashow21malechild()
                datashow22malechild()
                datashow23malechild()
                datashow24malechild()
                datashow25malechild()
                datashow26malechild()
                datashow27malechild()
                datashow28malechild()
                datashow29malechild()
                datashow30malechild()
                datashow31malechild()
                datashow32malechild()
                datashow33malechild()
                datashow33malechild()
                datashow35malechild()
                datashow34malechild()
                datashow36malechild()
                datashow37malechild()
                datashow38malechild()
                datashow39malechild()
                datashow40malechild()
                datashow41malechild()
                datashow42malechild()
                datashow43malechild()
                datashow44malechild()
                datashow45malechild()
                datashow46malechild()
                datashow47malechild()
                datashow48malechild()
            End If
            If testreportfindingsingle.txtgender.Text = "Child Female" Then
                datashow1femalechaild()
                datashow2femalechaild()
                datashow3femalechaild()
                datashow4femalechaild()
                datashow5femalechaild()
                datashow6femalechaild()
                datashow7femalechaild()
                datashow8femalechaild()
                datashow9femalechaild()
                datashow10femalechaild()
                datashow11femalechaild()
                datashow12femalechaild()
                datashow13femalechaild()
                datashow14femalechaild()
                datashow15femalechaild()
                datashow16femalechaild()
                datashow17femalechaild()
                datashow18femalechaild()
                datashow19femalechaild()
                datashow20femalechaild()
                datashow21femalechaild()
                datashow22femalechaild()
                datashow23femalechaild()
                datashow24femalechaild()
                datashow25femalechaild()
                datashow26femalechaild()
                datashow27femalechaild()
                datashow28femalechaild()
                datashow29femalechaild()
                datashow30femalechaild()
                datashow31femalechaild()
                datashow32femalechaild()
                datashow33femalechaild()
                datashow33femalechaild()
                datashow35femalechaild()
                datashow34femalechaild()
                datashow36femalechaild()
                datashow37femalechaild()
                datashow38femalechaild()
                datashow39femalechaild()
                datashow40femalechaild()
                datashow41femalechaild()
                datashow42femalechaild()
                datashow43femalechaild()
                datashow44femalechaild()
                datashow45femalechaild()
                datashow46femalechaild()
                datashow47femalechaild()
                datashow48femalechaild()

            End If

            'for result autic==================================================================================================================================

            If lbltestname.Text = "HAEMOGRAM (CBC)" Then
                ' For the HAEMOGRAM (CBC) group, four result boxes are prefilled with 100 (stored
                ' as the text "100") and tinted Aqua. The single boxes of the groups below get the
                ' same Aqua tint.
                cmbrst9.Text = 100
                cmbrst13.Text = 100
                cmbrst14.Text = 100
                cmbrst15.Text = 100
                cmbrst9.BackColor = Color.Aqua
                cmbrst13.BackColor = Color.Aqua
                cmbrst14.BackColor = Color.Aqua
                cmbrst15.BackColor = Color.Aqua

            End If
            ' Each test-name check compares the whole label text exactly, so "ESR " or "esr"
            ' leaves the boxes untouched.
            If lbltestname.Text = "HB TC DC" Then

                cmbrst8.BackColor = Color.Aqua

            End If

            If lbltestname.Text = "ESR" Then

                cmbrst4.BackColor = Color.Aqua
            End If

            If lbltestname.Text = "KFTfull" Then

                cmbrst3.BackColor = Color.Aqua
                cmbrst4.BackColor = Color.Aqua
            End If
            If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then

                cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                reader = cmd.ExecuteReader

                While reader.Read
                End While
                reader.Close()
            End If
            If testreportfindingsingle.txtgender.Text = "Child Male" Then
                cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                reader = cmd.ExecuteReader

                While reader.Read
                End While
                reader.Close()
            End If

            If testreportfindingsingle.txtgender.Text = "Child Female" Then
                cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                reader = cmd.ExecuteReader

                While reader.Read
                End While
                reader.Close()
            End If
            reader.Close()
        Catch ex As Exception
            ' The message box is the only error report. The sub returns with whatever boxes and
            ' values were set before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the result grid on testreportfindingsingle for the test group in the current row of
    ''' its selection grid. It does this only when chkupdate is unchecked; when it is checked, the
    ''' whole sub does nothing and the grid is left as it is.
    ''' </summary>
    Sub testload()
        If Not testreportfindingsingle.chkupdate.Checked Then
            Try
                ' Clearing first means rows never pile up across calls, so each call shows only
                ' the current group.
                testreportfindingsingle.DataGridView1result.Rows.Clear()
                ' Male reads reference fields 6, 7 and 8, Female 9 to 11, Child Male 12 to 14 and
                ' Child Female 15 to 17. The column order of testnameerp must stay as these
                ' indexes expect.
                If testreportfindingsingle.txtgender.Text = "Male" Or testreportfindingsingle.txtgender.Text = "MALE" Then
                    ' OleDb parameters are positional, so "@testgroupname" is only a label. The ?
                    ' takes cell 0 of the current row as a string, and an empty cell becomes "".
                    cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))

                    reader = cmd.ExecuteReader

                    While reader.Read
                        ' Each record becomes one 17-cell row: cell 0 is field 3, cell 1 the first
                        ' reference field, cell 2 field 5, and cells 3 to 5 the entry no, the
                        ' selected test's cell 2 and the registration no. Cells 6 and 7 hold the
                        ' other reference fields, cells 8 to 10 fields 4, 1 and 2, cell 11 "@",
                        ' cells 12 to 14 a blank, and cell 15 field 19. Cell 16 holds "testprint"
                        ' until the print format loop replaces it.
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(6), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(7), reader(8), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()
                End If
                ' Same row layout as the Male branch; only the three reference fields differ.
                If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then
                    cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))

                    reader = cmd.ExecuteReader

                    While reader.Read
                        'Print Columen Add ================================================================================================
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(9), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(10), reader(11), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()
                End If
                ' Child Male takes its reference values from fields 12, 13 and 14.
                If testreportfindingsingle.txtgender.Text = "Child Male" Then
                    cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))

                    reader = cmd.ExecuteReader

                    While reader.Read
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(12), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(13), reader(14), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()
                End If

                If testreportfindingsingle.txtgender.Text = "Child Female" Then
                    cmd = New Data.OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))

                    reader = cmd.ExecuteReader

                    While reader.Read
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(15), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(16), reader(17), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()
                End If
                '================================================print format add ========================================

                For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
                    ' The same printfomatename query runs once per row with lbltestname.Text
                    ' rather than the grid's group, so every row gets the same value. If several
                    ' records match, the last one read wins; if none match, the cell keeps
                    ' "testprint".
                    cmd = New Data.OleDb.OleDbCommand("select printfomatename from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("@groupname", lbltestname.Text)

                    reader = cmd.ExecuteReader
                    While reader.Read
                        testreportfindingsingle.DataGridView1result.Rows(i).Cells(16).Value = reader(0)

                    End While
                    reader.Close()
                Next
                ' txtgroupname takes the titlename of the selected group. Label7 is set to 1 only
                ' when at least one title record exists, and that flag decides at the end whether
                ' this form stays open.
                cmd = New Data.OleDb.OleDbCommand("select titlename from testgroupname where groupname=? ", cnt)
                cmd.Parameters.AddWithValue("@groupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    testreportfindingsingle.txtgroupname.Text = reader(0)
                    Label7.Text = 1
                End While
                reader.Close()
                ' The list is cleared before refilling so names from a previous group do not
                ' remain. DISTINCT with ORDER BY testname gives each name once, in alphabetical
                ' order.
                testreportfindingsingle.ComboBox1.Items.Clear()
                'combo----------------------------------------------------------------------------
                cmd = New Data.OleDb.OleDbCommand("select distinct testname from testnameerp where testgroupname=?  order by testname asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", Convert.ToString(testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader

                While reader.Read
                    testreportfindingsingle.ComboBox1.Items.Add(reader(0))

                End While
                reader.Close()
                'combo----------------------------------------------------------------------------
                GroupBox5.Show()
            Catch ex As Exception
                ' Errors in the loading steps are shown but do not stop the highlight pass and the
                ' Label7 check below. Those run on whatever rows were added before the failure.
                MsgBox(ex.Message)
            End Try
            '================================================Check Button================================================
            For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
                ' Rows whose cell 8 (testnameerp field 4) is exactly "0000" get a Wheat background
                ' for the whole row and for cell 2. Convert.ToString turns an empty cell into "",
                ' so rows with "0", "000" or a blank stay uncoloured.
                If (Convert.ToString(testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value) = "0000") Then
                    testreportfindingsingle.DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Wheat

                End If
                If (Convert.ToString(testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value) = "0000") Then
                    testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat

                End If
            Next

            ' Label7.Text is compared with the number 0 by implicit conversion. "0" closes the
            ' form, while the "1" set by a found title keeps it open.
            If Label7.Text = 0 Then
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keyboard handling for result box 13: End asks whether to save the report, and Enter either
    ''' saves or moves on to box 14.
    ''' </summary>
    Private Sub cmbrst13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst13.KeyDown
        If e.KeyCode = Keys.End Then
            ' The save runs only on Yes; No leaves everything as it was.
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' With automatic next-test on, Enter saves only when this box holds the last parameter
            ' of the group, found as the highest ascno.
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New Data.OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Val reads the leading number of each side. lbl13 "13" against a highest
                        ' ascno of 13 calls testreportfill; against 20, the reader is closed,
                        ' focus goes to cmbrst14, and the sub exits before the Close after the
                        ' loop.
                        If Val(lbl13.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            reader.Close()
                            cmbrst14.Select()
                            Exit Sub

                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                ' With the option off, Enter always moves focus to cmbrst14 without running a
                ' query.
                cmbrst14.Select()
            End If
        End If
    End Sub
End Class
