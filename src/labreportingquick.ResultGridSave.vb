' Handles result entry on the lab reporting form. Key and button events on the result grid colour
' rows, open the parameter window, delete rows, and save and print. Both F6 and the Button5 click
' call saveprint. It writes one detail row per result-grid row and one report row per selected
' test under the current report number. It then reloads the selected-test grid for the patient and
' hands off to multireportsavenext and finalprinttest. The shared saveok flag tells callers
' whether the inserts succeeded, and only then do they take the next report number from the
' database and add one to the sample entry number.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.ReportSource
Imports GenCode128
Imports KeepAutomation.Barcode.Crystal
Imports QRCoder
Imports QRCoder.QRCodeGenerator
Imports softwizserialno

Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    Dim regno As String
    ''' <summary>
    ''' Incremented once per report row inserted in saveprint.
    ''' </summary>
    Dim testregno As Decimal
    ''' <summary>
    ''' Set True at the start of each saveprint and False only when an insert throws; callers read
    ''' it right after saveprint returns to decide whether to reset the form for the next sample.
    ''' </summary>
    Dim saveok As Boolean

    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtnameoftest As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents datetimepicker1estbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1group As System.Windows.Forms.DataGridView
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbsampleentryno As System.Windows.Forms.ComboBox
    Friend WithEvents chkautocalculation As System.Windows.Forms.CheckBox

    Private Sub DataGridView1result_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellValueChanged

        ' Runs on every committed change to any cell of the result grid, including values written
        ' from code such as the "-" wrapping below.
        autocalculationon()

    End Sub
    Private Sub DataGridView1result_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyDown
        ' F6 is the keyboard path to saving: it takes the same steps as Button5_Click but skips
        ' the CheckBox1 and M.C.V. checks, and afterwards clears only the selected-test grid.
        If e.KeyCode = Keys.F6 Then
            ' Cleared before the loop below rewrites cells, each rewrite raising CellValueChanged
            ' and so calling autocalculationon.
            chkautocalculation.Checked = False
            Dim i As Integer
            For i = 0 To DataGridView1result.Rows.Count - 1
                ' A flag cell holding exactly "-" is wrapped in bold/underline HTML tags, so it is
                ' saved as "<b><u>-</u></b>"; a second pass leaves it alone because the value no
                ' longer equals "-".
                If DataGridView1result.Rows(i).Cells(1).Value = "-" Then
                    DataGridView1result.Rows(i).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(1).Value & "</u></b>"
                End If

            Next

            saveprint()
            ' On a failed insert the form keeps its data and Button5 stays visible, so the save
            ' can be tried again.
            If Not saveok Then Exit Sub
            Button5.Hide()

            cmbtestregnumber.Items.Add(cmbsampleentryno.Text)
            ' The next report number is one past the highest saved; on an empty table MAX gives
            ' NULL and numbering starts at 1, while a highest of 57 gives 58. It must run after
            ' saveprint so the rows just inserted are counted.
            cmd = New OleDb.OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = reader(0)
                End If
            End While
            reader.Close()
            If DataGridView1selecttest.Rows.Count > 0 Then
                DataGridView1selecttest.Rows.Remove(DataGridView1selecttest.CurrentRow)
            End If
            ' Val reads the leading number, so "41" becomes 42 and a non-numeric entry becomes 1.
            cmbsampleentryno.Text = Val(cmbsampleentryno.Text) + 1
            DataGridView1selecttest.Rows.Clear()
        End If
        If e.KeyCode = Keys.Delete Then
            Dim i As Boolean = MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If i = True Then
                ' Removes saved detail rows matching the parameter name, sample entry number and
                ' registration number; the grid row is removed only after the command runs, so an
                ' exception from it leaves the row in place.
                cmd = New OleDb.OleDbCommand("delete from newtestdonedetail where parameter=? and testdonreg=? and regno=?", cnt)
                cmd.Parameters.AddWithValue("@parameter", DataGridView1result.CurrentRow.Cells(0).Value & "")
                cmd.Parameters.AddWithValue("@testdonreg", cmbsampleentryno.Text)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.ExecuteNonQuery()
                DataGridView1result.Rows.Remove(DataGridView1result.CurrentRow)
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Column 15 equal to "0" makes Enter do nothing; any other value opens the parameter
            ' window only when the result cell (column 2) is selected and column 15 is not R1 in
            ' either case.
            If DataGridView1result.CurrentRow.Cells(15).Value <> "0" Then


                If DataGridView1result.CurrentRow.Cells(2).Selected = True And DataGridView1result.CurrentRow.Cells(15).Value <> "R1" And DataGridView1result.CurrentRow.Cells(15).Value <> "r1" Then
                    ' Column 17 supplies the test name and column 0 the parameter name shown in
                    ' the parameter window, which is added as an owned form of this one.
                    testparametershow.lbltestname.Text = DataGridView1result.CurrentRow.Cells(17).Value
                    testparametershow.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value
                    AddOwnedForm(testparametershow)
                    testparametershow.Show()

                Else
                    MsgBox("<-- Please Select Fill Result -->")
                    Exit Sub
                End If

            End If
        End If
        If e.KeyCode = Keys.F3 Then

            ' F3 opens the same parameter window as Enter but ignores column 15, so it also works
            ' for rows Enter refuses.
            If DataGridView1result.CurrentRow.Cells(2).Selected = True Then

                testparametershow.lbltestname.Text = DataGridView1result.CurrentRow.Cells(17).Value
                testparametershow.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value
                AddOwnedForm(testparametershow)
                testparametershow.Show()
            Else
                MsgBox("<-- Please Select Fill Result -->")

            End If

        Else

        End If

    End Sub

    Private Sub DataGridView1result_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1result.KeyPress


    End Sub

    Private Sub DataGridView1result_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyUp

        Dim i As Integer
        For i = 0 To DataGridView1result.Rows.Count - 1
            ' Column 8 and column 1 drive the colours. A row with "+" and column 8 other than
            ' "0000" turns green with white text. A row with "0000" and no "+" turns turquoise. A
            ' row with both "0000" and "+" keeps its previous colours.
            If DataGridView1result.Rows(i).Cells(8).Value <> "0000" Then
                If DataGridView1result.Rows(i).Cells(1).Value = "+" Then
                    DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Green
                    DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.White
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = True
                Else
                    DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = False
                End If

            End If
            If DataGridView1result.Rows(i).Cells(1).Value <> "+" Then
                If DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                    DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Turquoise
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = True
                Else
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = False
                End If
            End If
            If DataGridView1result.Rows(i).Cells(1).Value = "+" Then
                DataGridView1result.Rows(i).Cells(2).ReadOnly = True
            Else
                DataGridView1result.Rows(i).Cells(2).ReadOnly = False
            End If
            ' Both branches assign ReadOnly, so this last test alone decides it: the result cell
            ' is locked exactly when column 8 is "0000", whatever the earlier checks set.
            If DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                DataGridView1result.Rows(i).Cells(2).ReadOnly = True
            Else
                DataGridView1result.Rows(i).Cells(2).ReadOnly = False

            End If
        Next
        ' Shows column 10 of the current row, then reruns auto calculation after every key
        ' release.
        Label1.Text = DataGridView1result.CurrentRow.Cells(10).Value
        autocalculationon()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Saving is refused while the Sample Report No box is checked.
        If CheckBox1.Checked = True Then
            MsgBox("<--- Please UnCheck [ Sample Report No ] --<<< ")
            Exit Sub
        End If

        chkautocalculation.Checked = False

        Dim i As Integer
        For i = 0 To DataGridView1result.Rows.Count - 1
            ' An M.C.V. result of "NaN" stops the save at that row, which is coloured red; rows
            ' before it have already had their "-" flags wrapped, and they stay wrapped.
            If DataGridView1result.Rows(i).Cells(0).Value = "M.C.V." And DataGridView1result.Rows(i).Cells(2).Value = "NaN" Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Red
                MsgBox(" <-- Please Check Auto Calculate Test Value -<<<< ")

                GoTo jump49
            End If

            If DataGridView1result.Rows(i).Cells(1).Value = "-" Then
                DataGridView1result.Rows(i).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(1).Value & "</u></b>"
            End If

        Next

        saveprint()
        If Not saveok Then Exit Sub
        Button5.Hide()

        cmbtestregnumber.Items.Add(cmbsampleentryno.Text)
        cmd = New OleDb.OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                cmbtestregnumber.Text = 1
            Else
                cmbtestregnumber.Text = reader(0)
            End If
        End While
        reader.Close()
        If DataGridView1selecttest.Rows.Count > 0 Then
            DataGridView1selecttest.Rows.Remove(DataGridView1selecttest.CurrentRow)
        End If
        cmbsampleentryno.Text = Val(cmbsampleentryno.Text) + 1
        DataGridView1selecttest.Rows.Clear()
        ' Unlike the F6 path, the result, group and test booking grids are also emptied for the
        ' next sample.
        DataGridView1result.Rows.Clear()
        DataGridView1group.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
jump49:

    End Sub
    Sub saveprint()
        ' Each settingoption row whose autoboldresult is 1 triggers calculation1 once, before any
        ' insert.
        cmd = New OleDb.OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then

                calculation1()

            End If
        End While
        reader.Close()

        saveok = True
        Try
            Dim i As Integer
            ' One detail row is written per result-grid row, with values bound by position in the
            ' table's column order. They come from grid columns 0–2, 4, 6–11 and 18. Grid column 3
            ' is replaced by cmbtestregnumber.Text and column 5 by cmbregno.Text, and the patient
            ' name fills the thirteenth value.
            For i = 0 To DataGridView1result.Rows.Count - 1

                cmd = New OleDb.OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@p0", DataGridView1result.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("@p1", DataGridView1result.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@p2", DataGridView1result.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("@p3", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("@p4", DataGridView1result.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("@p5", cmbregno.Text)
                cmd.Parameters.AddWithValue("@p6", DataGridView1result.Rows(i).Cells(6).Value & "")
                cmd.Parameters.AddWithValue("@p7", DataGridView1result.Rows(i).Cells(7).Value & "")
                cmd.Parameters.AddWithValue("@p8", DataGridView1result.Rows(i).Cells(8).Value & "")
                ' Column 9 is stored as its leading number: "12.5 mg" becomes "12.5", and a blank
                ' or text value becomes "0".
                cmd.Parameters.AddWithValue("@p9", CStr(Val(DataGridView1result.Rows(i).Cells(9).Value)))
                cmd.Parameters.AddWithValue("@p10", DataGridView1result.Rows(i).Cells(10).Value & "")
                cmd.Parameters.AddWithValue("@p11", DataGridView1result.Rows(i).Cells(11).Value & "")
                cmd.Parameters.AddWithValue("@p12", txtpatientname.Text)
                cmd.Parameters.AddWithValue("@p13", DataGridView1result.Rows(i).Cells(18).Value & "")
                cmd.ExecuteNonQuery()

            Next
            Dim j As Integer
            For j = 0 To DataGridView2selectedtest.Rows.Count - 1

                ' One report row is written per selected test, all under the same report number;
                ' the quoted literals fill the columns this form does not collect.
                cmd = New OleDb.OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0','0','no person')", cnt)
                cmd.Parameters.AddWithValue("@reportregno", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@bookingdate", datetimepicker1estbooking.Text)
                cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
                cmd.Parameters.AddWithValue("@patientname", txtpatientname.Text)
                cmd.Parameters.AddWithValue("@nameoftest", txtnameoftest.Text)
                cmd.Parameters.AddWithValue("@reportdate", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("@age", txtage.Text)
                cmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                cmd.Parameters.AddWithValue("@testname", DataGridView2selectedtest.Rows(j).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("@customerid", cmbregno.Text)
                cmd.ExecuteNonQuery()
                testregno = testregno + 1
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
            saveok = False
            Exit Sub
        End Try
        Try


            DataGridView2selectedtest.Show()
            DataGridView2selectedtest.Rows.Clear()
            ' Rebuilds the selected-test grid from every report row saved for this registration
            ' number, not only those inserted above; the literal 0 fills column 2 until the group
            ' lookup sets it.
            cmd = New OleDb.OleDbCommand("select customerid,reportregno,0,testname from newtestdonereport where customerid=?", cnt)
            cmd.Parameters.AddWithValue("@customerid", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2selectedtest.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()

            Dim i As Integer
            For i = 0 To DataGridView2selectedtest.Rows.Count - 1


                ' The test name is matched against the group name. When several rows match, the
                ' last one read wins. With no match, columns 2 and 4–6 keep their earlier values,
                ' so column 2 stays 0.
                cmd = New OleDb.OleDbCommand("select tg.id,t.testgroupname,tg.titlename,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                cmd.Parameters.AddWithValue("@groupname", DataGridView2selectedtest.Rows(i).Cells(3).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2selectedtest.Rows(i).Cells(2).Value = reader(0)
                    DataGridView2selectedtest.Rows(i).Cells(4).Value = reader(2)
                    DataGridView2selectedtest.Rows(i).Cells(5).Value = reader(3)
                    DataGridView2selectedtest.Rows(i).Cells(6).Value = 1

                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Errors here only show a message; saveok stays True and the handoff below still runs.
            MsgBox(ex.Message)
        End Try

        ' These run only after the grid has been reloaded and the group details filled in.
        multireportsavenext()
        finalprinttest()

    End Sub

End Class
