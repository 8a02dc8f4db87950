' Builds the result-entry view for one test group of one patient, using the patient and the
' selected test on the testreportfindingsingle form. testload reads the group's parameter rows
' from the testnameerp table over the shared OleDb connection cnt. It adds one row per parameter
' to that form's DataGridView1result, picking the reference columns by the text in txtgender, then
' looks up the group's print format, title and distinct test names. shownesttest hides the group
' boxes, calls the datashow set that matches the same gender text, then pre-fills and highlights
' some result boxes for a few named groups. The fields cmd and reader are shared by every method
' and reassigned by each query, so one query's reader has to be closed before the next command
' runs.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the result group boxes first, then lets the gender-specific datashow calls decide what
    ''' to show. Every step sits in one Try, so the first exception stops the rest and only shows
    ''' its message.
    ''' </summary>
    Sub shownesttest()
        Try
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

            ' Label3 shows how many tests are listed in the selection grid of
            ' testreportfindingsingle.
            Label3.Text = testreportfindingsingle.DataGridView1selecttest.RowCount

            ' Gender text is matched exactly and case-sensitively. Only "Male"/"MALE" and
            ' "Female"/"FEMALE" have two spellings, and the child branches accept only "Child
            ' Male" and "Child Female". Any other text, such as "male", runs none of the datashow
            ' sets.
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

            ' These blocks run after all the datashow calls, so the value 100 and the Aqua colour
            ' are what these boxes keep for the named groups, whatever those calls set. The
            ' Integer 100 becomes the text "100" on assignment.
            If lbltestname.Text = "HAEMOGRAM (CBC)" Then
                cmbrst9.Text = 100
                cmbrst13.Text = 100
                cmbrst14.Text = 100
                cmbrst15.Text = 100
                cmbrst9.BackColor = Color.Aqua
                cmbrst13.BackColor = Color.Aqua
                cmbrst14.BackColor = Color.Aqua
                cmbrst15.BackColor = Color.Aqua
            End If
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
                cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                End While
                reader.Close()
            End If
            If testreportfindingsingle.txtgender.Text = "Child Male" Then
                cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                End While
                reader.Close()
            End If
            If testreportfindingsingle.txtgender.Text = "Child Female" Then
                cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                End While
                reader.Close()
            End If
            reader.Close()

        Catch ex As Exception
            ' Any failure in loading, including a missing row or a database error, is only
            ' reported in a message box. Controls already hidden stay hidden.
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Loads only when chkupdate on testreportfindingsingle is unchecked; otherwise nothing
    ''' changes. It needs a current row in DataGridView1selecttest, whose cell 0 gives the test
    ''' group name and whose cell 2 is copied into each result row.
    ''' </summary>
    Sub testload()
        If testreportfindingsingle.chkupdate.Checked = False Then
            Try
                ' Clears earlier results so that rows of a previous group or patient are not mixed
                ' in.
                testreportfindingsingle.DataGridView1result.Rows.Clear()
                If testreportfindingsingle.txtgender.Text = "Male" Or testreportfindingsingle.txtgender.Text = "MALE" Then

                    'select all testnameerp
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    ' Prefixing "" turns the cell value into a string, so an empty cell gives an
                    ' empty group name rather than Nothing. The rows come back ordered by ascno,
                    ' which sets the order of the result rows.
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()

                    While reader.Read()
                        ' Each result row takes 17 values in column order. The four gender
                        ' branches differ only in which three reader columns fill positions 1, 6
                        ' and 7: Male uses 6, 7, 8; Female 9, 10, 11; Child Male 12, 13, 14; Child
                        ' Female 15, 16, 17. So each gender's set starts three columns after the
                        ' previous one. Reader column 4 goes to cell 8, which the highlighting
                        ' loop below checks, and "testprint" fills cell 16 until the print format
                        ' lookup replaces it.
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(6), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(7), reader(8), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()

                End If
                If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then
                    'select all testnameerp
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()

                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(9), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(10), reader(11), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()


                End If

                If testreportfindingsingle.txtgender.Text = "Child Male" Then
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(12), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(13), reader(14), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()

                End If

                If testreportfindingsingle.txtgender.Text = "Child Female" Then
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(15), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(16), reader(17), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")

                    End While
                    reader.Close()

                End If

                ' Runs the same print format query once per result row, each time keyed by
                ' lbltestname rather than by the selected grid row. If the query returns several
                ' rows the last one wins, and if it returns none, cell 16 keeps "testprint".
                For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count() - 1 Step +1
                    cmd = New OleDbCommand("select printfomatename from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("@groupname", lbltestname.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows(i).Cells(16).Value = (reader(0))
                    End While
                    reader.Close()
                Next

                ' The title lookup also serves as a check. Label7 is set to 1 only when
                ' testgroupname has a row for the selected group, and the form closes later if
                ' Label7 still reads 0.
                cmd = New OleDbCommand("select titlename from testgroupname where groupname=? ", cnt)
                cmd.Parameters.AddWithValue("@groupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    testreportfindingsingle.txtgroupname.Text = reader(0)
                    Label7.Text = 1
                End While
                reader.Close()
                ' ComboBox1 is refilled with each distinct test name of the group, sorted by name.
                testreportfindingsingle.ComboBox1.Items.Clear()
                'select all testnameerp
                cmd = New OleDbCommand("select distinct testname from testnameerp where testgroupname=?  order by testname asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    testreportfindingsingle.ComboBox1.Items.Add(reader(0))
                End While
                reader.Close()

                ' GroupBox5 is shown only when every step above has succeeded.
                GroupBox5.Show()

            Catch ex As Exception
                ' An exception here skips the rest of the loading steps, but the highlighting loop
                ' and the Label7 check below still run. So a failure before the title lookup can
                ' close the form.
                MsgBox(ex.Message)
            End Try

            ' Rows whose cell 8 (reader column 4) equals "0000" are painted Wheat, both through
            ' the row's default style and through cell 2's own style.
            For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count() - 1 Step +1
                If testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                    testreportfindingsingle.DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Wheat
                End If

                If testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                    testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                End If
            Next

            ' Label7 is never set back to 0 in this method, so a 1 left from an earlier load keeps
            ' the form open even when this group has no title row.
            If Label7.Text = 0 Then
                Me.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' End asks whether to save and calls testreportfill on Yes. Enter either moves to the next
    ''' box, cmbrst14, or, with chkautonexttest checked, saves when this is the group's last
    ''' parameter. Every other key, including End after its prompt, leaves through the final Return.
    ''' </summary>
    Private Sub cmbrst13_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbrst13.KeyDown
        If e.KeyCode = Keys.End Then
            If MsgBox("Do You Want To Save This Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                testreportfill()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked Then


                Try
                    ' max(ascno) gives the highest sequence number in the group shown by
                    ' lbltestname.
                    cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' Val compares the numbers read from the start of each text. For example,
                        ' lbl13 "12" against a maximum of 12 calls testreportfill, while 7 against
                        ' 12 moves focus to cmbrst14 and leaves the loop. A label with no leading
                        ' digits reads as 0.
                        If Val(lbl13.Text) = Val(reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst14.Select()
                            Exit While
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
            Else
                ' Without auto-next checked, Enter always just moves focus on to cmbrst14.
                cmbrst14.Select()
                Return
            End If
        Else
            Return
        End If
    End Sub

End Class
