' Saves a patient's entered lab results from the result grid and moves on to the next sample
' number, started either by Button5 or by F6 in the grid. Both paths wrap "-" result rows in
' bold-underline markup and call saveprint. They continue only when saveprint leaves saveok True,
' then read the next report number from newtestdonereport and advance the sample entry number.
' saveprint writes the detail rows and one header per booked test in a single transaction, then
' rebuilds the patient's list of saved reports. The result grid's keys also delete a stored
' parameter row, open the parameter lookup form and restyle the rows on every key release.
Imports System.Data.OleDb
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    Dim regno As String
    ''' <summary>
    ''' Raised by one after each committed save in saveprint.
    ''' </summary>
    Dim testregno As Decimal
    ''' <summary>
    ''' Set by saveprint: True after a committed save, even when the report list reload afterwards
    ''' fails, and False after a rollback. Callers check it before advancing any numbers.
    ''' </summary>
    Dim saveok As Boolean

    ''' <summary>
    ''' These controls supply the patient and booking values copied into every report header that
    ''' saveprint inserts.
    ''' </summary>
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtnameoftest As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents datetimepicker1estbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1group As System.Windows.Forms.DataGridView
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox

    Private Sub DataGridView1result_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellValueChanged
        ' Every edited result cell triggers autocalculationon, and so does each key release
        ' handled below.
        autocalculationon()
    End Sub

    Private Sub DataGridView1result_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyDown
        ' F6 runs the same save-and-advance sequence as Button5, but it leaves the result, group
        ' and booking grids filled and clears only the confirm grid.
        If (e.KeyCode = Keys.F6) Then
            chkautocalculation.Checked = False

            For i As Integer = 0 To DataGridView1result.Rows.Count() - 1
                ' A row whose column 1 is exactly "-" is stored as "<b><u>-</u></b>". The cell
                ' keeps this markup, so a later save does not wrap it a second time.
                If DataGridView1result.Rows(i).Cells(1).Value = "-" Then
                    DataGridView1result.Rows(i).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(1).Value & "</u></b>"
                End If
            Next

            saveprint()
            ' A rolled-back save stops here, so neither the report number nor the sample number
            ' moves forward.
            If Not saveok Then Exit Sub
            Button5.Hide()
            cmbtestregnumber.Items.Add(cmbsampleentryno.Text)
            ' The next report number is the stored maximum plus one. For example, a highest stored
            ' value of 41 gives 42, and an empty table gives NULL, which is shown as 1.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = reader(0)
                End If
            End While
            reader.Close()
            ' The count check keeps Remove from being called on an empty grid that has no current
            ' row.
            If DataGridView1confirmtest.Rows.Count > 0 Then
                DataGridView1confirmtest.Rows.Remove(DataGridView1confirmtest.CurrentRow)

            End If
            ' Val reads the leading number of the text, so "17" becomes 18, and text with no
            ' leading digits becomes 1.
            cmbsampleentryno.Text = Val(cmbsampleentryno.Text) + 1
            DataGridView1confirmtest.Rows.Clear()
        End If
        If (e.KeyCode = Keys.Delete) Then
            ' Delete asks for confirmation first. On Yes, the stored row matching this parameter
            ' name, the sample entry number and the patient number is deleted, and then the grid
            ' row is removed.
            Dim a As Boolean = MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes
            If a = True Then
                cmd = New OleDbCommand("delete from newtestdonedetail where parameter=? and testdonreg=? and regno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1result.CurrentRow.Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                ' The database delete runs before the grid removal, so an error here leaves the
                ' row visible.
                cmd.ExecuteNonQuery()
                DataGridView1result.Rows.Remove(DataGridView1result.CurrentRow)

            End If
        End If
        If (e.KeyCode = Keys.Enter) Then
            ' Enter does nothing on rows whose column 15 holds "0".
            If (DataGridView1result.CurrentRow.Cells(15).Value <> "0") Then
                ' The lookup opens only when cell 2 is selected and column 15 is neither "R1"
                ' nor "r1".
                If ((DataGridView1result.CurrentRow.Cells(2).Selected = True) And (DataGridView1result.CurrentRow.Cells(15).Value <> "R1") And (DataGridView1result.CurrentRow.Cells(15).Value <> "r1")) Then
                    ' The lookup form receives the test name from column 17 and the parameter name
                    ' from column 0, and is then shown as a form owned by this one.
                    testparametershow.lbltestname.Text = DataGridView1result.CurrentRow.Cells(17).Value
                    testparametershow.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value

                    Me.AddOwnedForm(testparametershow)
                    testparametershow.Show()
                Else
                    MsgBox("<-- Please Select Fill Result -->")
                    Exit Sub
                End If
            End If

        End If
        If (e.KeyCode = Keys.F3) Then
            ' F3 opens the same lookup without the column 15 checks, as long as the result cell is
            ' the one selected.
            If (DataGridView1result.CurrentRow.Cells(2).Selected = True) Then
                testparametershow.lbltestname.Text = DataGridView1result.CurrentRow.Cells(17).Value
                testparametershow.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value
                Me.AddOwnedForm(testparametershow)

                testparametershow.Show()
            Else
                MsgBox("<-- Please Select Fill Result -->")

            End If
        End If

    End Sub
    Private Sub DataGridView1result_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1result.KeyPress
    End Sub
    Private Sub DataGridView1result_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyUp
        ' Every key release restyles all rows. A "+" in column 1 with column 8 not "0000" gives
        ' green, other rows with column 8 not "0000" give white, and column 8 "0000" without a "+"
        ' gives turquoise.
        For i As Integer = 0 To DataGridView1result.Rows.Count() - 1
            If (DataGridView1result.Rows(i).Cells(8).Value <> "0000") Then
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
                If (DataGridView1result.Rows(i).Cells(8).Value = "0000") Then

                    DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Turquoise
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = True
                Else
                    DataGridView1result.Rows(i).Cells(2).ReadOnly = False
                End If

            End If
            ' These two checks run last, so the column 8 test decides the final read-only state of
            ' cell 2 for each row.
            If DataGridView1result.Rows(i).Cells(1).Value = "+" Then
                DataGridView1result.Rows(i).Cells(2).ReadOnly = True
            Else
                DataGridView1result.Rows(i).Cells(2).ReadOnly = False
            End If
            If (DataGridView1result.Rows(i).Cells(8).Value = "0000") Then

                DataGridView1result.Rows(i).Cells(2).ReadOnly = True
            Else
                DataGridView1result.Rows(i).Cells(2).ReadOnly = False

            End If
        Next
        ' Label1 shows column 10 of the current row, so a current row must exist when a key is
        ' released.
        Label1.Text = DataGridView1result.CurrentRow.Cells(10).Value
        autocalculationon()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Saving is refused while CheckBox1 is checked.
        If (CheckBox1.Checked) Then

            MsgBox("<--- Please UnCheck [ Sample Report No ] --<<< ")
            Exit Sub

        End If

        chkautocalculation.Checked = False
        For i As Integer = 0 To DataGridView1result.Rows.Count() - 1
            ' A row named "M.C.V." that holds "NaN" stops the save before anything is written and
            ' is shown in red. Rows earlier in the loop may already have had their "-" wrapped.
            If (DataGridView1result.Rows(i).Cells(0).Value = "M.C.V." And DataGridView1result.Rows(i).Cells(2).Value = "NaN") Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Red
                MsgBox(" <-- Please Check Auto Calculate Test Value -<<<< ")
                Exit Sub
            End If
            If DataGridView1result.Rows(i).Cells(1).Value = "-" Then
                DataGridView1result.Rows(i).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(1).Value & "</u></b>"
            End If
        Next
        saveprint()
        If Not saveok Then Exit Sub
        Button5.Hide()
        cmbtestregnumber.Items.Add(cmbsampleentryno.Text)
        cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                cmbtestregnumber.Text = 1
            Else
                cmbtestregnumber.Text = reader(0)
            End If
        End While
        reader.Close()
        If DataGridView1confirmtest.Rows.Count > 0 Then
            DataGridView1confirmtest.Rows.Remove(DataGridView1confirmtest.CurrentRow)

        End If
        ' This matches the F6 path, but it then empties all the input grids for the next sample.
        cmbsampleentryno.Text = Val(cmbsampleentryno.Text) + 1
        DataGridView1confirmtest.Rows.Clear()
        DataGridView1result.Rows.Clear()
        DataGridView1group.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
        DataGridView1testbooking.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Saves every result row as a detail record, then one report header per booked test, then
    ''' reloads this patient's report list.
    ''' </summary>
    Sub saveprint()
        ' For each settings row whose autoboldresult is 1, calculation1 runs before any row is
        ' written. This read happens outside the transaction.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            If reader(0) = 1 Then
                calculation1()
            End If
        End While
        reader.Close()
        ' The save is assumed successful until the Catch below sets this to False.
        saveok = True
        ' The result rows and the report headers are written in one transaction, so a failed
        ' insert leaves none of this save behind.
        Dim tr As OleDbTransaction = cnt.BeginTransaction()
        Try

            For i As Integer = 0 To DataGridView1result.Rows.Count() - 1

                ' The fourteen values go in table order: grid columns 0 to 2, the report number,
                ' column 4, the patient number, columns 6 to 11, the patient name and column 18.
                ' Columns 3, 5 and 12 to 17 are not saved.
                cmd = New OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(6).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(7).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(8).Value & "")
                ' Val turns column 9 into a number before it is stored as text. For example,
                ' "12.5" stays "12.5", and an empty or non-numeric cell becomes "0".
                cmd.Parameters.AddWithValue("?", Val(DataGridView1result.Rows(i).Cells(9).Value) & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(10).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(11).Value & "")
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(18).Value & "")
                cmd.ExecuteNonQuery()
            Next


            ' One header per booked test. The quoted values are fixed literals stored on every
            ' header, and the placeholders fill the remaining columns in table order.
            For j As Integer = 0 To DataGridView1confirmtest.Rows.Count - 1
                cmd = New OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0','0','no person')", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1confirmtest.Rows(j).Cells(0).Value & "")
                ' The patient number is bound twice, as the second value and as the last one.
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.ExecuteNonQuery()
            Next
            ' This is reached only if every insert above succeeded. A failure part-way rolls the
            ' earlier rows back, and the save stops there.
            tr.Commit()
            ' This is raised only after a successful commit.
            testregno = testregno + 1
        Catch ex As Exception
            ' After the rollback the grid keeps its values and markup, so the user can correct
            ' them and save again.
            tr.Rollback()
            MsgBox(ex.Message)
            saveok = False
            Exit Sub
        End Try
        Try
            ' Rebuilds the patient's report list. Failures here are only reported and leave saveok
            ' True.
            DataGridView2selectedtest.Show()
            DataGridView2selectedtest.Rows.Clear()
            ' The literal 0 reserves cell 2, which the group lookup below fills with the group id.
            cmd = New OleDbCommand("select customerid,reportregno,0,testname from newtestdonereport where customerid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2selectedtest.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()

            For i As Integer = 0 To DataGridView2selectedtest.Rows.Count() - 1
                ' For each report, the group of its test name is looked up. When several rows
                ' match, the last one read sets cells 2, 4, 5 and 6.
                cmd = New OleDbCommand("select tg.id,t.testgroupname,tg.titlename,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(i).Cells(3).Value & "")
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
            MsgBox(ex.Message)
        End Try


    End Sub

End Class
