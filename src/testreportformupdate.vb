' Prepares a test-entry form when it loads, using the shared connection `cnt` and the shared `cmd`
' and `reader` fields for each query. It first reads the auto-next option from settingoption and
' the print format and title for the current test group. It then hides every group box and runs
' one series of datashow routines, chosen by the gender text on testreportfindingsingle. Finally
' it applies highlights for specific test names, calls testnamelink, locks fields that hold "-",
' and puts focus on the first result field, all inside one Try block.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Math

Partial Public Class testreportformupdate

    Sub auotocompete()
        Dim rdrtest As OleDbDataReader
        Dim cmdtest As OleDbCommand
        Dim cnttest As OleDbConnection
    End Sub
    Private Sub testreportform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)



    End Sub

    ''' <summary>
    ''' Runs before the user can type, and `cnt` must already be open because nothing here opens it;
    ''' the queries before the Try block have no error handling of their own.
    ''' </summary>
    Private Sub testreportform_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Every row returned sets the checkbox again, so the last row decides its state, and with
        ' no rows the checkbox keeps whatever state it had.
        cmd = New OleDbCommand("select pathoautonewtest from settingoption", cnt)
        reader = cmd.ExecuteReader
        While reader.Read

            ' The comparison with 1 is late-bound, so a stored 1 matches, and any other value,
            ' such as 0 or -1, unchecks the box.
            If reader(0) = 1 Then
                chkautonexttest.Checked = True
            Else
                chkautonexttest.Checked = False
            End If

        End While
        reader.Close()


        ' OleDb binds parameters by position, so the "?" name passed to AddWithValue is not used
        ' for matching; the group name comes from lbltestname, which must be filled before the
        ' form loads.
        cmd = New OleDbCommand("select printfomatename,titlename from testgroupname where groupname=?", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            ' Only the exact all-upper or all-lower spellings match, so a mixed-case value such as
            ' "TestPrintSpl" takes the Else branch and gives format "testreport". The branch also
            ' writes the format name into the combo on the testreportfindingsingle form, not on
            ' this one.
            If reader(0) = "TESTPRINTSPL" Or reader(0) = "testprintspl" Then
                chkaskprintonebyone.Checked = True
                My.Forms.testreportfindingsingle.cmbformatname.Text = "testreportmulti"
            Else
                chkaskprintonebyone.Checked = False
                My.Forms.testreportfindingsingle.cmbformatname.Text = "testreport"
            End If
            ' With several matching groups, the title from the last row read is the one shown.
            lbltesttitlename.Text = "Test Title : " & reader(1)
        End While
        reader.Close()
        DataGridView1.Hide()



        ' Any exception from here on shows its message and skips every later step, so highlights,
        ' read-only flags or focus can be left unapplied.
        Try
            ' All forty-eight group boxes, named GroupBox1 to GroupBox48 with some numbers doubled
            ' such as GroupBox99 and GroupBox1313, are hidden before any datashow routine runs.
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
            GroupBox1616.Hide()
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


            ' The integer row count of the other form's selected-test grid is converted implicitly
            ' to text, so for example 5 selected rows shows "5".
            Label3.Text = My.Forms.testreportfindingsingle.DataGridView1selecttest.RowCount


            ' The four gender tests are separate Ifs, but their strings differ, so at most one
            ' series runs. Text outside the six exact values, such as "male" or "Child male", runs
            ' no datashow routine and the group boxes stay hidden.
            If My.Forms.testreportfindingsingle.txtgender.Text = "Male" Or My.Forms.testreportfindingsingle.txtgender.Text = "MALE" Then

                ' The male series calls the plain datashow routines in this listed order, so each
                ' later routine works on the form as the earlier ones left it.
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


            ' Only "Female" or "FEMALE" match here, and this series uses the routines ending in
            ' "fe".
            If My.Forms.testreportfindingsingle.txtgender.Text = "Female" Or My.Forms.testreportfindingsingle.txtgender.Text = "FEMALE" Then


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
            ' Only the exact text "Child Male" selects the malechild routines; no all-capitals
            ' spelling is accepted.
            If My.Forms.testreportfindingsingle.txtgender.Text = "Child Male" Then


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
            ' Only the exact text "Child Female" selects the routines ending in "femalechaild".
            If My.Forms.testreportfindingsingle.txtgender.Text = "Child Female" Then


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

            'CBC
            If lbltestname.Text = "HAEMOGRAM (CBC)" Then
                ' These lines run after the datashow series, so they overwrite whatever those
                ' routines put into fields 9, 13, 14 and 15. The integer 100 becomes the text
                ' "100".
                cmbrst9.Text = 100
                cmbrst13.Text = 100
                cmbrst14.Text = 100
                cmbrst15.Text = 100

                ' Aqua marks the four prefilled CBC fields, so the user can tell them apart from
                ' fields they type in.
                cmbrst9.BackColor = Color.Aqua
                cmbrst13.BackColor = Color.Aqua
                cmbrst14.BackColor = Color.Aqua
                cmbrst15.BackColor = Color.Aqua


            End If
            ' For this test no value is set; field 8 is only coloured.
            If lbltestname.Text = "HB TC DC" Then


                cmbrst8.BackColor = Color.Aqua

            End If
            ' For ESR only field 4 is highlighted, and its text is left as the earlier steps set
            ' it.
            If lbltestname.Text = "ESR" Then


                cmbrst4.BackColor = Color.Aqua

            End If
            ' The comparison is case-sensitive, so the test name must be exactly "KFTfull" for
            ' fields 3 and 4 to be highlighted.
            If lbltestname.Text = "KFTfull" Then


                cmbrst3.BackColor = Color.Aqua
                cmbrst4.BackColor = Color.Aqua

            End If
            reader.Close()


            ' The read-only checks come after testnamelink and after every fill step, so they test
            ' the final text of fields 4 and 11.
            testnamelink()
            ' Only the exact text "-" locks the field; " -" or an empty field stays editable.
            ' Because the Else branch unlocks it, a field left read-only by an earlier load is
            ' unlocked again here.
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

            ' Field 1 gets the cursor whatever test was loaded, so typing starts there.
            cmbrst1.Select()


        Catch ex As Exception
            ' The error is shown and not thrown again, so the form stays open with only the steps
            ' that ran before the failure applied.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
