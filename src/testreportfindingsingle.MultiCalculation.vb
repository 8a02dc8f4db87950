' Cleans and marks the rows of DataGridView1result, handles keys that open helper forms, and
' toggles parts of the report screen. multical runs in two stages. It first removes rows with no
' result, then writes a display copy of each result into cell 14 and a high/low mark into cell 11.
' Its output depends on the form-level values pathocoloursetp, pathomarkprint, pathosize,
' pathofont and pathocolour. The key handlers open other forms as owned forms. One of them fills
' the group form through the shared cmd, reader and cnt objects.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Drawing.Imaging

Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on CheckBox9_CheckedChanged and
    ''' CheckBox1_CheckedChanged can attach to these boxes.
    ''' </summary>
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' finalprinttest checks this box before it calls multiprintreport.
    ''' </summary>
    Friend WithEvents chkremarksprint As System.Windows.Forms.CheckBox

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub chkformulaon_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkformulaon.CheckedChanged

    End Sub
    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub
    Public Sub multical()
        ' Both "0" and an empty name count as no format. The method then stops before any row is
        ' removed or marked, and focus goes back to the combo box.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
            Exit Sub
        End If
        Dim row, coloumn As Integer
        ' Removing a row shifts the indexes of the rows after it, so each pass removes at most one
        ' row and then starts a new scan from row 0. Across the three branches, a result cell 2
        ' that is null or a single space is always removed. An empty-string result is removed only
        ' when cell 8 is not "0000".
        While True
            For row = 0 To Me.DataGridView1result.Rows.Count - 1
                If IsDBNull(DataGridView1result.Rows(row).Cells(2).Value) And DataGridView1result.Rows(row).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(row)
                    Exit For
                ElseIf Convert.ToString(DataGridView1result.Rows(row).Cells(2).Value) = " " And DataGridView1result.Rows(row).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(row)
                    Exit For
                ElseIf IsDBNull(DataGridView1result.Rows(row).Cells(2).Value) OrElse DataGridView1result.Rows(row).Cells(2).Value = " " OrElse _
                (DataGridView1result.Rows(row).Cells(2).Value = "" And DataGridView1result.Rows(row).Cells(8).Value <> "0000") Then
                    DataGridView1result.Rows.RemoveAt(row)
                    Exit For
                End If
            Next
            ' If the For loop ends without Exit For, row equals Rows.Count and the While loop
            ' ends. If a row was removed, row is still in range and the scan repeats. An empty
            ' grid leaves row at 0, which is greater than -1, so it exits at once. Removing n rows
            ' takes n+1 passes.
            If row > Me.DataGridView1result.Rows.Count - 1 Then Exit While
        End While
        ' Despite its name, coloumn indexes rows. Cell 2 holds the result, cells 6 and 7 the
        ' limits, cell 11 the mark and cell 14 the display text.
        For coloumn = 0 To Me.DataGridView1result.Rows.Count - 1
            ' Each branch first copies the raw result into cell 14 and replaces it only for an
            ' out-of-range value. A pathocoloursetp of 0 gives plain bold; any other value gives
            ' the heading, font and underline markup.
            If pathocoloursetp = 0 Then
                DataGridView1result.Rows(coloumn).Cells(14).Value = DataGridView1result.Rows(coloumn).Cells(2).Value
                ' Cells 6 and 7 are the low and high limits. The check runs only when at least one
                ' limit is above 0. An unset limit counts as 0 and is not checked. With low 3 and
                ' high 0, only a result below 3 is marked.
                If Val(DataGridView1result.Rows(coloumn).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 Then
                    ' Text with no leading number, such as "Nil", is not checked.
                    If IsNumeric(DataGridView1result.Rows(coloumn).Cells(2).Value) Or Val("" & DataGridView1result.Rows(coloumn).Cells(2).Value) <> 0 Then
                        ' Low 3 and high 10: a result of 2 or 12 becomes "<b>2</b>" or
                        ' "<b>12</b>". A result of exactly 10 stays plain, because the high test
                        ' uses > and not >=.
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) < Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Or (Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(coloumn).Cells(2).Value) > Val(DataGridView1result.Rows(coloumn).Cells(7).Value)) Then
                            DataGridView1result.Rows(coloumn).Cells(14).Value = "<b>" & DataGridView1result.Rows(coloumn).Cells(2).Value & "</b>"
                        Else
                            DataGridView1result.Rows(coloumn).Cells(14).Value = DataGridView1result.Rows(coloumn).Cells(2).Value
                        End If
                    End If
                End If
            Else
                DataGridView1result.Rows(coloumn).Cells(14).Value = DataGridView1result.Rows(coloumn).Cells(2).Value
                If Val(DataGridView1result.Rows(coloumn).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 Then
                    If IsNumeric(DataGridView1result.Rows(coloumn).Cells(2).Value) Or Val("" & DataGridView1result.Rows(coloumn).Cells(2).Value) <> 0 Then
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) < Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Or (Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(coloumn).Cells(2).Value) > Val(DataGridView1result.Rows(coloumn).Cells(7).Value)) Then
                            ' pathosize, pathofont and pathocolour go into the attributes as they
                            ' are, with no quotes around them.
                            DataGridView1result.Rows(coloumn).Cells(14).Value = "<h1><font size=" & pathosize & " face=" & pathofont & " color=" & pathocolour & "><u> " & DataGridView1result.Rows(coloumn).Cells(2).Value & "</h1></font></u>"
                        Else
                            DataGridView1result.Rows(coloumn).Cells(14).Value = DataGridView1result.Rows(coloumn).Cells(2).Value
                        End If
                    End If
                End If
            End If

            ' The later checks overwrite the earlier ones. With low 4 and high 8, a result of 3
            ' gets "$" and 9 gets "#". A result of exactly 4 or 8 gets a single space. A result
            ' inside the range skips every branch, so this code writes nothing to cell 11 for it.
            If pathomarkprint = "ARROW" Then
                If IsNumeric(DataGridView1result.Rows(coloumn).Cells(2).Value) Or Val("" & DataGridView1result.Rows(coloumn).Cells(2).Value) <> 0 Then
                    If Val(DataGridView1result.Rows(coloumn).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 Then
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) < Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = "$"
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(coloumn).Cells(2).Value) > Val(DataGridView1result.Rows(coloumn).Cells(7).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = "#"
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) = Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = " "
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) = Val(DataGridView1result.Rows(coloumn).Cells(7).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = " "
                        End If
                    End If
                End If
            End If
            ' Follows the same order and overwrite rules as the ARROW block, using "[ L ]" and "[
            ' H ]". pathomarkprint must match exactly. Any other value leaves cell 11 alone.
            If pathomarkprint = "H-L" Then
                If IsNumeric(DataGridView1result.Rows(coloumn).Cells(2).Value) Or Val("" & DataGridView1result.Rows(coloumn).Cells(2).Value) <> 0 Then
                    If Val(DataGridView1result.Rows(coloumn).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 Then
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) < Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = "[ L ]"
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(coloumn).Cells(2).Value) > Val(DataGridView1result.Rows(coloumn).Cells(7).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = "[ H ]"
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) = Val(DataGridView1result.Rows(coloumn).Cells(6).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = " "
                        End If
                        If Val(DataGridView1result.Rows(coloumn).Cells(2).Value) = Val(DataGridView1result.Rows(coloumn).Cells(7).Value) Then
                            DataGridView1result.Rows(coloumn).Cells(11).Value = " "
                        End If
                    End If
                End If
            End If
            ' Both tests can match one row. When cell 2 is also "-", cell 0 ends up wrapped twice,
            ' bold first and then bold and underline.
            If DataGridView1result.Rows(coloumn).Cells(1).Value = "0" And DataGridView1result.Rows(coloumn).Cells(8).Value = "0000" Then
                DataGridView1result.Rows(coloumn).Cells(0).Value = "<b>" & DataGridView1result.Rows(coloumn).Cells(0).Value & "</b>"
            End If
            If DataGridView1result.Rows(coloumn).Cells(1).Value = "0" And DataGridView1result.Rows(coloumn).Cells(2).Value = "-" Then
                DataGridView1result.Rows(coloumn).Cells(0).Value = "<b><u>" & DataGridView1result.Rows(coloumn).Cells(0).Value & "</b></u>"
            End If
        Next
    End Sub


    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' F4 opens the group form as an owned form and fills it from the testgroupname table, using
    ''' the group name in cell 3 of the current row.
    ''' </summary>
    Private Sub DataGridView2_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "Update Group"
            testgroupname.txtgroupname.Text = DataGridView2.CurrentRow.Cells(3).Value
            cmd = New OleDbCommand("select titlename,rateper,printfomatename,id,groupname from testgroupname where groupname=?", cnt)
            ' The OleDb provider binds "?" by position, so the name given here does not matter.
            ' Only the order of the parameters counts.
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.CurrentRow.Cells(3).Value))
            reader = cmd.ExecuteReader
            Try
                ' If several rows share the group name, each one overwrites the text boxes, so the
                ' last row read is the one shown.
                While reader.Read
                    testgroupname.txttitle.Text = reader(0)
                    testgroupname.txtrate.Text = reader(1)
                    testgroupname.txtprintformatr.Text = reader(2)
                    testgroupname.txtidno.Text = reader(3)
                    testgroupname.txtgroupnameselect.Text = reader(4)
                End While
            Finally
                ' Closing the reader in Finally frees the shared connection for the next command,
                ' even when a field assignment throws.
                reader.Close()
            End Try
        End If
    End Sub
    Private Sub DataGridView2_KeyUp1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyUp
        ' This runs on the release of every key, not only F4. The group form opened on key down is
        ' followed by reportupdatesingletest.
        reportupdatesingletest()
    End Sub
    Private Sub DataGridView2_RowUnshared(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView2.RowUnshared

    End Sub
    ''' <summary>
    ''' F4 opens the test-name editor with cell 0 of the current row. Enter calls findreportopen.
    ''' The two keys are checked separately, and any other key does nothing.
    ''' </summary>
    Private Sub DataGridView1selecttest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1selecttest.KeyDown
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(testnameerpedit)
            testnameerpedit.Show()
            testnameerpedit.TextBox1.Text = DataGridView1selecttest.CurrentRow.Cells(0).Value
        End If
        If e.KeyCode = Keys.Enter Then
            findreportopen()
        End If
    End Sub

    Private Sub cmbformatname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbformatname.KeyDown
        ' F3 opens the format form with its type and names set in advance.
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(invoicebillformat)
            invoicebillformat.Show()
            invoicebillformat.cmbtype.Text = "PATHO"
            invoicebillformat.ComboBox1.Text = "testreport"
            invoicebillformat.TextBox1.Text = "testreport"
        End If

    End Sub
    Private Sub cmbformatname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbformatname.SelectedIndexChanged

    End Sub

    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        finalprinttest()
    End Sub
    ''' <summary>
    ''' On No, nothing changes and Button6 stays visible. On Yes, the box is checked before
    ''' multiprintreport runs, so any read of it during printing sees it checked. Afterwards Button6
    ''' is swapped for Button1 so this prompt cannot be reached again from Button6.
    ''' </summary>
    Public Sub finalprinttest()
        Dim message As MsgBoxResult
        message = MsgBox("ENTRY SUCCESS -> DO YOU WANT PRINT ", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
        If message = MsgBoxResult.Yes Then
            chkremarksprint.Checked = True
            multiprintreport()
            Button6.Hide()
            Button1.Show()
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        ' Only the visibility of DataGridView2 changes. Its rows and checkbox values stay as they
        ' are.
        If CheckBox9.Checked Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Cell 6 of every row in DataGridView2 is set to True or False to match the box, which
    ''' overwrites any choice made row by row. Rows added later are not updated until the box
    ''' changes again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Dim f1 As Integer
            For f1 = 0 To Me.DataGridView2.Rows.Count - 1
                DataGridView2.Rows(f1).Cells(6).Value = True
            Next
        Else
            Dim f1 As Integer
            For f1 = 0 To Me.DataGridView2.Rows.Count - 1
                DataGridView2.Rows(f1).Cells(6).Value = False
            Next
        End If
    End Sub

End Class
