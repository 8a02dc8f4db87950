' Saves one test's result rows to the database and then prepares them for display and printing.
' Button5 marks up a few rows and calls saveprint, which inserts one detail row per result row
' plus one report header row through the shared connection.cmd and connection.cnt. saveprint may
' then run calculation1 to flag out-of-range values, logs the report in DataGridView2, offers
' printing and loads the next entry number. It then drops the finished test and clears the result
' grid, so the next test can be opened. calculation1 edits the grid only after the inserts, so the
' stored rows keep values without its markup.
Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    Friend WithEvents txttestidno As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox7.Hide()
        ' Any result whose unit cell (column 1) is exactly "-" is wrapped in markup before saving,
        ' so the stored value includes the tags.
        For sp2 = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(sp2).Cells(1).Value = "-" Then
                DataGridView1result.Rows(sp2).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(sp2).Cells(1).Value & "</b></u>"
            End If
        Next
        ' Clearing this box here means calculation1 skips its underline step when it is reached
        ' through this button.
        chkformulaon.Checked = False
        For sp1 = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(sp1).Cells(0).Value = "Haemoglobin" Or DataGridView1result.Rows(sp1).Cells(0).Value = "HAEMOGLOBIN" Or DataGridView1result.Rows(sp1).Cells(0).Value = "HEMOGLOBIN" Or DataGridView1result.Rows(sp1).Cells(0).Value = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
                ' For a haemoglobin row, column 22 is appended as a percentage. For example, 12.5
                ' with 85 in column 22 becomes "12.5   /   85 %". The appended text is what gets
                ' saved.
                If DataGridView1result.Rows(sp1).Cells(2).Value > "0" Then DataGridView1result.Rows(sp1).Cells(2).Value = DataGridView1result.Rows(sp1).Cells(2).Value & "   /   " & DataGridView1result.Rows(sp1).Cells(22).Value & " %"
            End If
        Next
        saveprint()
        If chktestformopn.Checked Then
            ' After a successful save, the result grid is already empty. If tests are still
            ' listed, the next one is opened. After a failed insert the grid still has rows, so
            ' nothing opens.
            If DataGridView1selecttest.Rows.Count > 0 And DataGridView1result.Rows.Count = 0 Then findreportopen()
        End If
    End Sub

    Sub saveprint()
        txtyearday.Text = " "
        Try
            For i = 0 To DataGridView1result.Rows.Count - 1
                ' Runs one insert per result row, with the eleventh column fixed at '0'. OleDb
                ' binds "?" markers by position, so the AddWithValue order must match the table's
                ' column order, not the names.
                connection.cmd = New OleDb.OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,'0',?,?,?)", connection.cnt)
                ' Prefixing "" turns an empty cell value into an empty string rather than passing
                ' it raw.
                connection.cmd.Parameters.AddWithValue("@p1", "" & DataGridView1result.Rows(i).Cells(0).Value)
                connection.cmd.Parameters.AddWithValue("@p2", "" & DataGridView1result.Rows(i).Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("@p3", "" & DataGridView1result.Rows(i).Cells(2).Value)
                connection.cmd.Parameters.AddWithValue("@p4", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p5", "" & DataGridView1result.Rows(i).Cells(4).Value)
                connection.cmd.Parameters.AddWithValue("@p6", txtregno.Text)
                connection.cmd.Parameters.AddWithValue("@p7", "" & DataGridView1result.Rows(i).Cells(6).Value)
                connection.cmd.Parameters.AddWithValue("@p8", "" & DataGridView1result.Rows(i).Cells(7).Value)
                connection.cmd.Parameters.AddWithValue("@p9", "" & DataGridView1result.Rows(i).Cells(8).Value)
                ' Val turns non-numeric text into 0, so a column 9 value such as "abc" is stored
                ' as "0".
                connection.cmd.Parameters.AddWithValue("@p10", "" & Val(DataGridView1result.Rows(i).Cells(9).Value))
                connection.cmd.Parameters.AddWithValue("@p11", "" & DataGridView1result.Rows(i).Cells(11).Value)
                connection.cmd.Parameters.AddWithValue("@p12", txtpatient.Text)
                connection.cmd.Parameters.AddWithValue("@p13", "" & DataGridView1result.Rows(i).Cells(16).Value)
                connection.cmd.ExecuteNonQuery()
            Next

            ' The header row is written only when there was at least one result row. Detail rows
            ' already inserted are not undone if this insert fails.
            If DataGridView1result.Rows.Count > 0 Then
                connection.cmd = New OleDb.OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0',?,'no person')", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@p1", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p2", txtregno.Text)
                connection.cmd.Parameters.AddWithValue("@p3", txtcollectiondate.Text)
                connection.cmd.Parameters.AddWithValue("@p4", txtrefby.Text)
                connection.cmd.Parameters.AddWithValue("@p5", txtpatient.Text)
                connection.cmd.Parameters.AddWithValue("@p6", txtaddress.Text)
                connection.cmd.Parameters.AddWithValue("@p7", txtreportdate.Text)
                connection.cmd.Parameters.AddWithValue("@p8", txtage.Text)
                connection.cmd.Parameters.AddWithValue("@p9", txtgender.Text)
                ' The test name comes from the current row of the selected-test grid. If there is
                ' no current row, an exception is thrown and the catch below handles it.
                connection.cmd.Parameters.AddWithValue("@p10", "" & DataGridView1selecttest.CurrentRow.Cells(0).Value)
                connection.cmd.Parameters.AddWithValue("@p11", txtregno.Text)
                connection.cmd.Parameters.AddWithValue("@p12", txtmanualregno.Text)
                connection.cmd.ExecuteNonQuery()
            Else
                ' With no result rows, nothing is saved, and the entry number and grids are left
                ' unchanged.
                MsgBox("Report Not Save , Please Check")
                Exit Sub
            End If
        Catch ex As Exception
            ' A failed insert shows the message and leaves the results in place; nothing below
            ' runs.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' calculation1 runs once for each settings row whose autoboldresult equals 1. With no
        ' settings rows, results are never flagged.
        connection.cmd = New OleDb.OleDbCommand("select autoboldresult from settingoption ", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If connection.reader.Item(0) = 1 Then calculation1()
        End While
        connection.reader.Close()

        ' Keeps a record, on this form, of each report saved in this session.
        DataGridView2.Rows.Add(txtregno.Text, txtentryno.Text, txttestidno.Text, txttestname.Text)

        If testreportform.chkaskprintonebyone.Checked Then
            ' Printing happens only after calculation1 has marked up the grid, and before the grid
            ' is cleared at the end.
            If MsgBox("DO YOU WANT PRINT ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then printsetup()
        End If


        ' The next entry number is the highest saved report number plus one. For example, a
        ' maximum of 41 gives 42. An empty table returns DBNull, so numbering starts at 1.
        connection.cmd = New OleDb.OleDbCommand("select max(reportregno)+1 from newtestdonereport", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader.Item(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = connection.reader.Item(0)
            End If
        End While
        connection.reader.Close()
        ' Removing the finished test makes another row current for the next save.
        If DataGridView1selecttest.Rows.Count > 0 Then DataGridView1selecttest.Rows.Remove(DataGridView1selecttest.CurrentRow)
        DataGridView1result.Rows.Clear()
    End Sub

    Sub calculation1()
        ' Without a format name, no values are flagged. The rows have already been saved by this
        ' point.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
            Exit Sub
        End If
        '---------------remove all 0 for no print---------------
        If testreportform.chkaskprintonebyone.Checked Then
' When results are printed one by one, rows whose value is "0", DBNull or a single space are
' dropped unless column 8 is "0000". Removing a row shifts the indexes, and the For bound is
' fixed, so the loop restarts from 0 after each removal. For example, values 5, 0 and 7 leave two
' rows.
LOOP1:      For i = 0 To DataGridView1result.Rows.Count - 1
                If Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value) = "0" And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo LOOP1
                ElseIf IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo LOOP1
                ElseIf Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value) = " " And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo LOOP1
                End If
            Next
        End If
        '----------------------------------------------------------------------

        For i = 0 To DataGridView1result.Rows.Count - 1
            ' Column 14 receives the display copy of the value, and column 2 stays untouched. A
            ' pathocoloursetp of 0 means plain bold; any other value means the font, size and
            ' colour settings.
            If pathocoloursetp = 0 Then
                DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                ' Flagging needs a positive low limit (column 6) or high limit (column 7). A high
                ' limit of 0 disables the upper check. For example, with limits 13 and 17, 11.2 is
                ' marked and 15 is shown as is.
                If Val(DataGridView1result.Rows(i).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 Then
                    ' Text that starts with a number, such as "12 g/dl", passes because Val reads
                    ' 12.
                    If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0 Then
                        If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value)) Then
                            DataGridView1result.Rows(i).Cells(14).Value = "<b>" & DataGridView1result.Rows(i).Cells(2).Value & "</b>"
                        Else
                            DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                        End If
                    End If
                End If
            Else
                DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                If Val(DataGridView1result.Rows(i).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 Then
                    If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0 Then
                        If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value)) Then
                            DataGridView1result.Rows(i).Cells(14).Value = "<h1><font size=" & pathosize & " face=" & pathofont & " color=" & pathocolour & "><u> " & DataGridView1result.Rows(i).Cells(2).Value & "</h1></font></u>"
                        Else
                            DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                        End If
                    End If
                End If
            End If
            ' ARROW marks column 11 with "$" for low and "#" for high. The equality checks run
            ' last, so a value exactly on either limit ends as "@". A value inside the range
            ' leaves column 11 as it was.
            If pathomarkprint = "ARROW" Then
                If (IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0) And (Val(DataGridView1result.Rows(i).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(i).Cells(7).Value) > 0) Then
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "$"
                    If Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "#"
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(6).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "@"
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(7).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "@"
                End If
            End If
            ' Same tests as ARROW, writing "[ L ]" or "[ H ]", and a single space for a value
            ' exactly on either limit.
            If pathomarkprint = "H-L" Then
                If (IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0) And (Val(DataGridView1result.Rows(i).Cells(6).Value) > 0 Or Val(DataGridView1result.Rows(i).Cells(7).Value) > 0) Then
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "[ L ]"
                    If Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value) Then DataGridView1result.Rows(i).Cells(11).Value = "[ H ]"
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(6).Value) Then DataGridView1result.Rows(i).Cells(11).Value = " "
                    If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(7).Value) Then DataGridView1result.Rows(i).Cells(11).Value = " "
                End If
            End If

            ' A row with unit "0" and column 8 equal to "0000" is treated as a heading, so its
            ' name is bolded.
            If DataGridView1result.Rows(i).Cells(1).Value = "0" And DataGridView1result.Rows(i).Cells(8).Value = "0000" Then DataGridView1result.Rows(i).Cells(0).Value = "<b>" & DataGridView1result.Rows(i).Cells(0).Value & "</b>"
            If chkformulaon.Checked Then
                ' Formula headings, marked by unit "0" and value "-", get bold underline only when
                ' chkformulaon is checked.
                If DataGridView1result.Rows(i).Cells(1).Value = "0" And DataGridView1result.Rows(i).Cells(2).Value = "-" Then
                    DataGridView1result.Rows(i).Cells(0).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(0).Value & "</b></u>"
                End If
            End If
        Next
    End Sub

End Class
