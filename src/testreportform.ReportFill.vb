' Transfers the results typed into this form's forty-eight result boxes onto the result grid of
' the testreportfindingsingle form, then has that form save and print. A countdown kept in Label3
' decides what happens next: while tests remain, the next selected test is loaded into both forms;
' when it reaches zero, the print-flagged rows are marked, the final print runs and this form
' closes. The grid is filled by matching each row's name cell against the lblp captions, so each
' label must carry the exact parameter name the grid holds. A few key handlers keep cmbrst9 as 100
' minus the sum of cmbrst5 to cmbrst8 for the CBC test.
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form


    Sub testreportfill()

        ' Stops before anything is written to the grid and before Label3 is decremented, so the
        ' countdown and the loaded test stay as they were until the value in box 13, 14 or 15 is
        ' changed.
        If cmbrst13.Text = "Infinity" Or cmbrst14.Text = "Infinity" Or cmbrst15.Text = "Infinity" Then MsgBox("<-- Please Check Value - [ Infinity ]") : Exit Sub

        ' Only these four exact spellings of the first caption trigger the percentage suffix; any
        ' other casing or wording is left alone.
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
            ' This is a string comparison, not a numeric one, so an empty box is skipped while
            ' "12.5" passes because "1" sorts after "0".
            If cmbrst1.Text > "0" Then
                ' Rewrites the box itself, so the grid receives the combined text; for example
                ' "12.5" with txthbper "86" becomes "12.5   /   86 %".
                cmbrst1.Text = cmbrst1.Text + "   /   " + txthbper.Text + " %"
            End If
        End If
        ' Walks every row of the result grid and copies a box's text into column 2 wherever column
        ' 0 equals that box's label caption. Rows matching no caption keep their old column 2. The
        ' checks run in order from 1 to 48, so if two labels share a caption the higher-numbered
        ' box's text is the one left in the cell.
        For kpi = 0 To My.Forms.testreportfindingsingle.DataGridView1result.Rows.Count - 1

            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp1.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst1.Text


            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp2.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst2.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp3.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst3.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp4.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst4.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp5.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst5.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp6.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst6.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp7.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst7.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp8.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst8.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp9.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst9.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp10.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst10.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp11.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst11.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp12.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst12.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp13.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst13.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp14.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst14.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp15.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst15.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp16.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst16.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp17.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst17.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp18.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst18.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp19.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst19.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp20.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst20.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp21.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst21.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp22.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst22.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp23.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst23.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp24.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst24.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp25.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst25.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp26.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst26.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp27.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst27.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp28.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst28.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp29.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst29.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp30.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst30.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp31.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst31.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp32.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst32.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp33.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst33.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp34.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst34.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp35.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst35.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp36.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst36.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp37.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst37.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp38.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst38.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp39.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst39.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp40.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst40.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp41.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst41.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp42.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst42.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp43.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst43.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp44.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst44.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp45.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst45.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp46.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst46.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp47.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst47.Text
            If My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(0).Value = lblp48.Text Then My.Forms.testreportfindingsingle.DataGridView1result.Rows(kpi).Cells(2).Value = cmbrst48.Text
        Next
        ' Only ever sets the other form's flag to True, and does so before saveprint so that call
        ' sees the choice made here.
        If chkaskprintonebyone.Checked = True Then My.Forms.testreportfindingsingle.chkonebyoneprint.Checked = True
        ' The grid must be fully filled before this call, because the save works from the values
        ' just written into column 2.
        My.Forms.testreportfindingsingle.saveprint()
        ' Returns focus to the first result box ready for the next test's entry.
        cmbrst1.Select()
        ' Label3 holds the number of tests still to report; Val turns its text into a number, so
        ' "3" becomes 2. Text that does not start with a number counts as 0 and gives -1.
        Label3.Text = Val(Label3.Text) - 1

        ' With no rows in the selected-test grid, the loading steps below are skipped and only the
        ' countdown check decides whether to finish.
        If My.Forms.testreportfindingsingle.DataGridView1selecttest.RowCount > 0 Then

            ' Takes the name from column 0 and the id from column 2 of the current row and writes
            ' both into the other form before any of the reload calls run.
            My.Forms.testreportfindingsingle.txttestname.Text = My.Forms.testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value
            My.Forms.testreportfindingsingle.txttestidno.Text = My.Forms.testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value

            lbltestname.Text = My.Forms.testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value
            ' Cleared for each newly loaded test, so the one-by-one print choice has to be made
            ' again per test.
            chkaskprintonebyone.Checked = False
            ' Called only after the test name and id are set on both forms; the three calls run in
            ' this order each time a new test is loaded.
            testload()
            shownesttest()
            testnamelink()
            Label7.Text = 0

        End If
        ' Label3's text is compared with the number 0, so "0" matches here, and so does text that
        ' converts to zero.
        If Label3.Text = 0 Then
            ' Runs the other form's multi-report save before any print flags are set, and before
            ' the final print.
            My.Forms.testreportfindingsingle.multireportsavenext()
            For secondloop = 0 To My.Forms.testreportfindingsingle.DataGridView2.Rows.Count - 1
                ' Marks column 6 True for every row whose column 5 reads exactly "testprint" or
                ' "TESTPRINT"; other casings are not matched, and rows already True stay True.
                If My.Forms.testreportfindingsingle.DataGridView2.Rows(secondloop).Cells(5).Value = "testprint" Or My.Forms.testreportfindingsingle.DataGridView2.Rows(secondloop).Cells(5).Value = "TESTPRINT" Then My.Forms.testreportfindingsingle.DataGridView2.Rows(secondloop).Cells(6).Value = True
            Next
            ' Prints using the flags just set, then closes this form, so no further tests are
            ' entered after the countdown reaches zero.
            My.Forms.testreportfindingsingle.finalprinttest()
            Me.Close()
        End If
    End Sub
    Private Sub cmbrst9_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Fills cmbrst9 with whatever share of 100 is left after cmbrst5 to cmbrst8, but only for
        ' the CBC test with "HAEMOGLOBIN" in the first caption. For example, 60, 30, 4 and 1 give
        ' 100 − 95 = 5. Any box whose text does not start with a number adds 0 to the sum.
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
    End Sub
    Private Sub cmbrst2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
    Private Sub cmbrst2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)


    End Sub
    Private Sub cmbrst12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
    Private Sub cmbrst12_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub cmbrst6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' KeyPress is raised before the typed character reaches the box, so the sum uses cmbrst6's
        ' text as it stood before this key. The result therefore reflects the value typed up to
        ' the previous keystroke.
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
    End Sub
    Private Sub cmbrst6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub cmbrst7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Performs the same remainder calculation as the cmbrst6 handler, with the same timing:
        ' cmbrst7's text is read before the pressed key is added.
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
    End Sub
    Private Sub cmbrst7_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub cmbrst8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
    Private Sub cmbrst8_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
