' Fills the print tables for a multi-test lab report from the patient fields and two grids, and
' loads saved results back into the result grid. multireportsavenext empties the print tables and
' writes one header row. When the settingoption table enables it, it runs multical to drop empty
' results and mark out-of-range ones, then writes one detail row per result row and fills cells 4
' and 5 of the selected-test grid. Button6_Click_1 rebuilds the same tables without the multical
' pass, then copies them into reporta before showing the print form. Every method reuses the
' shared cmd and reader, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the remarks text from testnamedetail for the parameter being written. It is reset to
    ''' "" before each lookup.
    ''' </summary>
    Dim methodprint As String
    ''' <summary>
    ''' Takes the autoboldresult value of the last settingoption row read and is compared with 1.
    ''' </summary>
    Dim autoboldonoff As Decimal
    Dim lowervalue, uppervalue, unitname As String

    ''' <summary>
    ''' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls must stay
    ''' in the same order as the columns they fill. DateTimePicker1 supplies both the third and the
    ''' twelfth value.
    ''' </summary>
    Public Sub multireportsavenext()
        ' These deletes have no WHERE clause, so both print tables hold only the report being
        ' built now.
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt) : cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt) : cmd.ExecuteNonQuery()
        ' The insert has no column list, so its 29 values (10 parameters plus 19 literals) must
        ' match the table's column count exactly.
        cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
        cmd.Parameters.AddWithValue("?", txtage.Text)
        cmd.Parameters.AddWithValue("?", cmbgender.Text)
        cmd.ExecuteNonQuery()
        ' multical runs once for each settingoption row equal to 1. If no format is chosen it
        ' shows a message and leaves the grid unchanged, and the save still goes on.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt) : reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then multical()
        End While
        reader.Close()
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt) : reader = cmd.ExecuteReader
        While reader.Read
            autoboldonoff = reader(0)
        End While
        reader.Close()
        ' The setting is read again to pick the branch. With auto-bold on and a format chosen, cell
        ' 14 (which may hold <b> tags) is saved as the result; otherwise cell 2, the plain result,
        ' is saved.
        If autoboldonoff = 1 And cmbformatname.Text <> "0" And cmbformatname.Text <> "" Then
            ' The detail columns come from cells 0, 1, 14, 5, 4, 8 and 11, then the remarks. Cell
            ' 14 and the cell 11 marker are values multical sets.
            For i = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                ' Appending "" turns an empty cell (Nothing) into an empty string, so the lookup
                ' always gets a string.
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                methodprint = ""
                reader = cmd.ExecuteReader
                While reader.Read
                    ' If a parameter has no testnamedetail row, methodprint stays empty for
                    ' that parameter.
                    methodprint = reader(0)
                End While
                reader.Close()
                ' The 8 parameters plus 4 literal '0' values give 12 columns. The literals must
                ' stay in step with the table.
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,'0','0','0','0')", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(14).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(5).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(8).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(11).Value & "")
                cmd.Parameters.AddWithValue("?", methodprint & "")
                cmd.ExecuteNonQuery()
            Next
        Else
            ' This branch differs only in writing cell 2, the unmarked result, in place of cell
            ' 14.
            For i = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                methodprint = ""
                reader = cmd.ExecuteReader
                While reader.Read
                    methodprint = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,'0','0','0','0')", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(5).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(8).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(11).Value & "")
                cmd.Parameters.AddWithValue("?", methodprint & "")
                cmd.ExecuteNonQuery()
            Next

        End If
        ' Fills cells 4 and 5 of each selected test. Rows whose cell 2 is 0 simply copy cell 3.
        For i = 0 To DataGridView2selectedtest.Rows.Count - 1
            If DataGridView2selectedtest.Rows(i).Cells(2).Value = 0 Then
                DataGridView2selectedtest.Rows(i).Cells(4).Value = DataGridView2selectedtest.Rows(i).Cells(3).Value
                DataGridView2selectedtest.Rows(i).Cells(5).Value = DataGridView2selectedtest.Rows(i).Cells(3).Value
            Else
                ' Because of the join and the filter, all three selected columns equal the cell 3
                ' value. A match therefore copies cell 3 into both cells, and with no match cells
                ' 4 and 5 keep their old values.
                cmd = New OleDbCommand("select t.testgroupname,t.testgroupname,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(i).Cells(3).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2selectedtest.Rows(i).Cells(4).Value = reader(1)
                    DataGridView2selectedtest.Rows(i).Cells(5).Value = reader(2)
                End While
                reader.Close()
            End If
        Next
        ' The button is shown and given focus as the next step after saving.
        Button6.Show()
        Button6.Select()
    End Sub

    ''' <summary>
    ''' Edits the result grid in place: it removes empty result rows, fills cell 14 with the
    ''' possibly bolded result, sets the marker in cell 11 and underlines heading rows.
    ''' </summary>
    Sub multical()
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>") : cmbformatname.Select() : Exit Sub
        Dim techparameter, resultisdb As String
        Dim i As Integer
' After RemoveAt the indices shift and the For bound was fixed at the start, so each removal
' restarts the scan from row 0.
gonext:
        For i = 0 To DataGridView1result.Rows.Count - 1
            resultisdb = DataGridView1result.Rows(i).Cells(2).Value & ""
            techparameter = DataGridView1result.Rows(i).Cells(2).Value & ""
            ' A row is removed when its result is DBNull, a single space or empty, unless cell 8
            ' is "0000". For example, an empty result with cell 8 "mg/dl" is removed, while an
            ' empty result with cell 8 "0000" is kept.
            If IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then DataGridView1result.Rows.RemoveAt(i) : GoTo gonext
            If resultisdb = " " And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then DataGridView1result.Rows.RemoveAt(i) : GoTo gonext
            If (IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) Or resultisdb = " " Or techparameter = "") And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then DataGridView1result.Rows.RemoveAt(i) : GoTo gonext
        Next
        For i = 0 To DataGridView1result.Rows.Count - 1
            ' Cell 14 starts as a copy of the result, so non-numeric results reach the print table
            ' unchanged.
            DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
            ' Only numeric results are compared with the range; text such as "Positive" is left
            ' as it is.
            If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Then
                ' Bold is applied outside the range from cell 6 to cell 7. With cell 6 = 10 and
                ' cell 7 = 15, a result of 12 stays "12" and a result of 8 becomes "<b>8</b>". Val
                ' reads an empty bound as 0.
                If Val((DataGridView1result.Rows(i).Cells(2).Value)) < Val((DataGridView1result.Rows(i).Cells(6).Value)) Or Val((DataGridView1result.Rows(i).Cells(2).Value)) > Val((DataGridView1result.Rows(i).Cells(7).Value)) Then DataGridView1result.Rows(i).Cells(14).Value = "<b>" & DataGridView1result.Rows(i).Cells(2).Value & "</b>" Else DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
            End If
            ' Val gives 0 for text such as "Positive", so non-numeric results also get a marker
            ' here. They get "$" whenever cell 6 is above 0.
            If Val((DataGridView1result.Rows(i).Cells(2).Value)) < Val((DataGridView1result.Rows(i).Cells(6).Value)) Then DataGridView1result.Rows(i).Cells(11).Value = "$" Else DataGridView1result.Rows(i).Cells(11).Value = "#"
            ' Equality with either bound clears the marker. For example, a result of 10 with cell
            ' 6 = 10 first gets "#", and this line then sets it to " ".
            If Val((DataGridView1result.Rows(i).Cells(2).Value)) = Val((DataGridView1result.Rows(i).Cells(6).Value)) Then DataGridView1result.Rows(i).Cells(11).Value = " "
            If Val((DataGridView1result.Rows(i).Cells(2).Value)) = Val((DataGridView1result.Rows(i).Cells(7).Value)) Then DataGridView1result.Rows(i).Cells(11).Value = " "
            ' The StartsWith check keeps a heading from being wrapped twice when multical runs
            ' more than once on the same grid.
            If (DataGridView1result.Rows(i).Cells(8).Value = "0000" Or DataGridView1result.Rows(i).Cells(8).Value = "0000                     ") AndAlso Not (DataGridView1result.Rows(i).Cells(0).Value & "").StartsWith("<b><u>") Then DataGridView1result.Rows(i).Cells(0).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(0).Value & "</u></b>"
        Next
    End Sub

    ''' <summary>
    ''' Swaps the visible buttons and reloads the result grid from newtestdonedetail for the current
    ''' registration number and patient name.
    ''' </summary>
    Sub reportupdatesetup()
        Button5.Hide() : Button3.Show() : Button4.Show() : DataGridView1result.Rows.Clear()
        ' Reads from whichever selected-test row is current.
        txttestname.Text = DataGridView2selectedtest.CurrentRow.Cells(3).Value
        cmbtestregnumber.Text = DataGridView2selectedtest.CurrentRow.Cells(1).Value
        cmd = New OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Each row gets eleven cells: the nine columns in query order, a literal 0 in cell 9,
            ' and unitname again in cell 10.
            DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the print tables like multireportsavenext. It uses the booking date for every date
    ''' value, writes six-column detail rows, and skips the multical pass.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt) : cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt) : cmd.ExecuteNonQuery()
        ' Clears the grid on newtestlistview before the tables are refilled.
        newtestlistview.DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
        cmd.Parameters.AddWithValue("?", txtage.Text)
        cmd.Parameters.AddWithValue("?", cmbgender.Text)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1result.Rows.Count - 1
            cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.CurrentRow.Cells(5).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(8).Value & "")
            cmd.ExecuteNonQuery()
        Next
        ' reporta is emptied first so that it holds only the rows written below.
        cmd = New OleDbCommand("delete from reporta", cnt) : cmd.ExecuteNonQuery()
        Try
            ' The index j is used for both grids, so result row j is paired with selected-test row
            ' j. If the selected-test grid has fewer rows, the indexing throws and the Catch below
            ' reports it.
            For j = 0 To DataGridView1result.Rows.Count - 1
                ' Each detail row matching the registration number and the testidno in cell 4 adds
                ' one reporta row. Two result rows with the same testidno add those detail rows
                ' twice.
                cmd = New OleDbCommand("select parameter,normalvalue,result from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(4).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r6,r7,r8,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(j).Cells(4).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(j).Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(j).Cells(5).Value & "")
                    cmd.Parameters.AddWithValue("?", reader(0) & "")
                    cmd.Parameters.AddWithValue("?", reader(1) & "")
                    cmd.Parameters.AddWithValue("?", reader(2) & "")
                    cmd.ExecuteNonQuery()
                End While
                reader.Close()
            Next
            ' The print form opens only when every insert has succeeded.
            newtestdoneprintform.Show()
        Catch ex As Exception
            ' Closes a reader left open by the exception so that later commands on the shared
            ' connection can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        multireportsavenext()
    End Sub

    ''' <summary>
    ''' When the user answers Yes, it calls multiprintreport and then hides Button6. Answering No
    ''' changes nothing.
    ''' </summary>
    Sub finalprinttest()
        If MsgBox("ENTRY SUCCESS -> DO YOU WANT PRINT ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then multiprintreport() : Button6.Hide()
    End Sub
End Class
