' Stages one patient's multi-test lab report into print tables and a flat report table.
' reportupdatesetup loads the patient's stored result rows into DataGridView1result.
' multireportsavenext then empties newtestdonereportprint and newtestdonereportdetailprint, writes
' one header row from the form fields, lets multical drop empty results and tag out-of-range ones
' when the autoboldresult setting is 1, and writes one detail row per grid row. Button6_Click_1
' rewrites both print tables and copies their rows into reporta once per test id before showing
' newtestdoneprintform. Every method shares the cmd, reader and cnt fields and the grid column
' positions set by reportupdatesetup.
Imports System.Data.OleDb

Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Remarks text for the parameter being written, filled from testnamedetail just before each
    ''' detail insert.
    ''' </summary>
    Dim methodprint As String
    ''' <summary>
    ''' Holds the last autoboldresult value read; as a field it starts at 0 and keeps its old value
    ''' if settingoption returns no rows.
    ''' </summary>
    Dim autoboldonoff As Decimal
    Dim lowervalue, uppervalue, unitname As String

    ''' <summary>
    ''' Needs DataGridView1result already loaded, normally by reportupdatesetup. When multical runs
    ''' it removes rows from that grid, so it is edited in place before the detail rows are written.
    ''' </summary>
    Public Sub multireportsavenext()

        ' Emptying both print tables first means they only ever hold the report being saved now.
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()

        ' OleDb placeholders are positional, so the ten AddWithValue calls must stay in this
        ' order; DateTimePicker1 fills the third and eighth slots and the booking date the fourth.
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

        ' multical runs once per settingoption row equal to 1, so several such rows run it several
        ' times. A second run re-filters nothing new, recomputes cells 14 and 11 from cell 2, and
        ' the StartsWith check stops a name being wrapped twice.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read

            If reader(0) = 1 Then

                Call multical()

            End If

        End While
        reader.Close()
        ' The setting is read a second time only to keep the last row's value for the branch
        ' below.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            autoboldonoff = reader(0)
        End While
        reader.Close()
        ' With bolding on, detail rows print cell 14 (the result, possibly tagged) and the remarks
        ' for the parameter. If multical stopped at the format-name prompt, the raw result in
        ' cell 2 is printed as with bolding off.
        If autoboldonoff = 1 And cmbformatname.Text <> "0" And cmbformatname.Text <> "" Then
            For j = 0 To DataGridView1result.Rows.Count - 1

                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
                methodprint = ""
                ' If several testnamedetail rows share the parameter, the last one read supplies
                ' the remarks.
                reader = cmd.ExecuteReader()
                While reader.Read

                    ' methodprint is reset for each row, so a parameter with no remarks row
                    ' prints no remarks.
                    methodprint = reader(0)

                End While
                reader.Close()
                ' Eight positional values, then four '0' fillers: parameter, normal value, tagged
                ' result, cell 5 (regno), cell 4 (testidno), cell 8 (unitname), the cell 11 flag
                ' and the remarks. Cells 5 and 4 are passed as they are; the others are prefixed
                ' with "" so Nothing becomes an empty string.
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,'0','0','0','0')", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(14).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(5).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(8).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", "" & methodprint)
                cmd.ExecuteNonQuery()

            Next
        Else

            ' With bolding off, the raw result in cell 2 is printed with the remarks for the
            ' parameter.
            For j = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
                methodprint = ""
                reader = cmd.ExecuteReader()
                While reader.Read
                    methodprint = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,'0','0','0','0')", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(1).Value)
                ' reportupdatesetup never fills cells 11 and 14, so in this branch cell 11 holds a
                ' flag only if multical ran on these rows before.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(5).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(8).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", "" & methodprint)
                cmd.ExecuteNonQuery()
            Next
        End If

        ' Sets cells 4 and 5 of each selected test. With cell 2 equal to 0, both copy cell 3.
        ' Otherwise the join requires t.testgroupname = tg.groupname = cell 3, so any match also
        ' gives cell 3 to both cells. The only difference is that without a match, cells 4 and 5
        ' keep their old values. Button6_Click_1 reads these cells into reporta.
        For i = 0 To DataGridView2selectedtest.Rows.Count - 1
            If DataGridView2selectedtest.Rows(i).Cells(2).Value = 0 Then
                DataGridView2selectedtest.Rows(i).Cells(4).Value = DataGridView2selectedtest.Rows(i).Cells(3).Value
                DataGridView2selectedtest.Rows(i).Cells(5).Value = DataGridView2selectedtest.Rows(i).Cells(3).Value
            Else
                cmd = New OleDbCommand("select t.testgroupname,t.testgroupname,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView2selectedtest.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView2selectedtest.Rows(i).Cells(4).Value = reader(1)
                    DataGridView2selectedtest.Rows(i).Cells(5).Value = reader(2)
                End While
                reader.Close()


            End If
        Next
        ' Button6 appears and takes focus only after the print tables are written.
        Button6.Show()
        Button6.Select()
    End Sub

    ''' <summary>
    ''' Has two outcomes. With no format name it only prompts and changes nothing. Otherwise it
    ''' removes result rows that have no result, then sets cell 14 (the result, bolded if out of
    ''' range) and cell 11 (a flag) on each remaining row. Rows whose cell 8 is "0000" are never
    ''' removed, and their cell 0 name is wrapped in bold-underline tags.
    ''' </summary>
    Public Sub multical()
        Dim i As Integer
        Dim resultcheck, resultvalue As String
        Dim j As Integer
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
        Else
' RemoveAt shifts later rows up, so the scan jumps back here and restarts at row 0 with a fresh
' Count. Carrying on would skip the row after a removed one and could index past the end.
startcheck:
            For i = 0 To DataGridView1result.Rows.Count - 1
                ' Both strings are cell 2 prefixed with "", so a Nothing value reads as empty.
                resultvalue = "" & DataGridView1result.Rows(i).Cells(2).Value
                resultcheck = "" & DataGridView1result.Rows(i).Cells(2).Value
                If IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo startcheck
                End If
                If resultvalue = " " And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo startcheck
                End If
                ' A null, single-space or empty result removes the row unless it is a "0000"
                ' row.
                If (IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) Or resultvalue = " " Or resultcheck = "") And DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                    DataGridView1result.Rows.RemoveAt(i)
                    GoTo startcheck
                End If
            Next

            ' Cells 6 and 7 hold uppervalue and lowervalue as loaded in reportupdatesetup, which
            ' the saves fill from cells 6 and 7: the low and the high limit, as calculation1 reads
            ' them. A numeric result below cell 6 or above cell 7 is bolded. Val reads leading
            ' digits and gives 0 for text: "12.5 mg" is 12.5, and "Positive" is 0.
            For j = 0 To DataGridView1result.Rows.Count - 1
                ' Example with cell 6 = 10 and cell 7 = 20: "25" becomes "<b>25</b>", "15" stays
                ' "15", and a non-numeric result stays as it is because of the IsNumeric check.
                DataGridView1result.Rows(j).Cells(14).Value = DataGridView1result.Rows(j).Cells(2).Value
                If IsNumeric(DataGridView1result.Rows(j).Cells(2).Value) Then
                    If Val(DataGridView1result.Rows(j).Cells(2).Value) < Val(DataGridView1result.Rows(j).Cells(6).Value) Or Val(DataGridView1result.Rows(j).Cells(2).Value) > Val(DataGridView1result.Rows(j).Cells(7).Value) Then
                        DataGridView1result.Rows(j).Cells(14).Value = "<b>" & DataGridView1result.Rows(j).Cells(2).Value & "</b>"
                    Else
                        DataGridView1result.Rows(j).Cells(14).Value = DataGridView1result.Rows(j).Cells(2).Value
                    End If
                End If
                ' Same limits as above: result 5 gives "$", 15 and 25 both give "#", and 10 or 20
                ' gives " ". Non-numeric results are flagged too, so "Positive" reads as 0 and
                ' gets "$" whenever cell 6 is above 0.
                If Val(DataGridView1result.Rows(j).Cells(2).Value) < Val(DataGridView1result.Rows(j).Cells(6).Value) Then
                    DataGridView1result.Rows(j).Cells(11).Value = "$"
                Else
                    DataGridView1result.Rows(j).Cells(11).Value = "#"
                End If
                If Val(DataGridView1result.Rows(j).Cells(2).Value) = Val(DataGridView1result.Rows(j).Cells(6).Value) Then
                    DataGridView1result.Rows(j).Cells(11).Value = " "
                End If
                If Val(DataGridView1result.Rows(j).Cells(2).Value) = Val(DataGridView1result.Rows(j).Cells(7).Value) Then
                    DataGridView1result.Rows(j).Cells(11).Value = " "
                End If
                ' Accepts both the bare "0000" and the same value padded with spaces.
                If (DataGridView1result.Rows(j).Cells(8).Value = "0000" Or DataGridView1result.Rows(j).Cells(8).Value = "0000                     ") AndAlso Not ("" & DataGridView1result.Rows(j).Cells(0).Value).StartsWith("<b><u>") Then
                    DataGridView1result.Rows(j).Cells(0).Value = "<b><u>" & DataGridView1result.Rows(j).Cells(0).Value & "</u></b>"
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Requires a current row in DataGridView2selectedtest, whose cells 3 and 1 are read first. It
    ''' loads every detail row for the registration number and patient name, not only that test's
    ''' rows. Cells 0 to 8 are the query columns in order, cell 9 is 0, and cell 10 repeats
    ''' unitname.
    ''' </summary>
    Sub reportupdatesetup()
        Button5.Hide()
        Button3.Show()
        Button4.Show()
        DataGridView1result.Rows.Clear()
        txttestname.Text = DataGridView2selectedtest.CurrentRow.Cells(3).Value
        cmbtestregnumber.Text = DataGridView2selectedtest.CurrentRow.Cells(1).Value

        cmd = New OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Writes a second version of the report. The header takes the booking date in all three date
    ''' slots, and each detail row gets only six values. Detail rows are then copied into reporta.
    ''' An exception in the header or detail inserts is not caught here; only the reporta loop is
    ''' inside the Try.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()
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

        For j = 0 To DataGridView1result.Rows.Count - 1

            cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(2).Value)
            ' Cell 5 comes from the result grid's CurrentRow, not from row j, so every detail row
            ' gets the same value and a current row must exist.
            cmd.Parameters.AddWithValue("?", DataGridView1result.CurrentRow.Cells(5).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(j).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(8).Value)
            cmd.ExecuteNonQuery()
        Next
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        Try
            ' Each test id is queried once; the insert above put cell 5 in the fourth column and
            ' cell 4 in the fifth, which this query matches against the registration number and
            ' test id.
            For i = 0 To DataGridView1result.Rows.Count - 1
                If testidseenbefore(i) Then Continue For

                cmd = New OleDbCommand("select parameter,normalvalue,result from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value)

                reader = cmd.ExecuteReader()
                While reader.Read

                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r6,r7,r8,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    ' DataGridView2selectedtest is indexed with the result grid's i, pairing rows
                    ' by position. If it has fewer rows, the exception is caught below, its
                    ' message is shown and reporta keeps only the rows written so far.
                    cmd.Parameters.AddWithValue("?", "" & DataGridView2selectedtest.Rows(i).Cells(4).Value)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView2selectedtest.Rows(i).Cells(3).Value)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView2selectedtest.Rows(i).Cells(5).Value)
                    cmd.Parameters.AddWithValue("?", "" & reader(0))
                    cmd.Parameters.AddWithValue("?", "" & reader(1))
                    cmd.Parameters.AddWithValue("?", "" & reader(2))

                    cmd.ExecuteNonQuery()
                End While
                reader.Close()

            Next
            ' The print form is shown only if every reporta insert succeeded.
            newtestdoneprintform.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only runs multireportsavenext.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call multireportsavenext()
    End Sub
    ''' <summary>
    ''' Only a Yes answer prints through multiprintreport and then hides Button6; No leaves
    ''' everything unchanged.
    ''' </summary>
    Sub finalprinttest()
        Dim tx As Integer
        tx = MsgBox("ENTRY SUCCESS -> DO YOU WANT PRINT ", MsgBoxStyle.YesNo + vbInformation)
        If tx = vbYes Then
            Call multiprintreport()
            Button6.Hide()
        End If
    End Sub

    ''' <summary>
    ''' True if any earlier result row has the same cell 4 text. For ids 7, 7, 9 it returns False,
    ''' True, False, so the second 7 is skipped and reporta does not get that test's rows twice.
    ''' Each call scans all rows before i.
    ''' </summary>
    Private Function testidseenbefore(ByVal i As Integer) As Boolean
        For k As Integer = 0 To i - 1
            If ("" & DataGridView1result.Rows(k).Cells(4).Value) = ("" & DataGridView1result.Rows(i).Cells(4).Value) Then Return True
        Next
        Return False
    End Function

End Class
