' Keyboard and button handlers for a lab-result entry form whose result rows live in
' DataGridView1. Delete removes a row from both the grid and newtestdonedetail, Enter and key-up
' repaint row highlights and rerun formulacalculationsetup, and F6 or Button5 run saveprint.
' Saving, in saveprint or Button1_Click, may first run calculation1 depending on a flag read from
' settingoption, drops rows without a result, inserts each remaining row into newtestdonedetail
' and then one summary row into newtestdonereport, all keyed by txtentryno and txtregno. Both save
' paths then may print, advance txtentryno by one and clear the grid for the next entry. The
' command cmd, reader and connection cnt are shared fields reused by each method in turn.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports crystaldecisions.shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtrefby As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtpatient As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Entry number that keys every detail and report row written here; both save paths increment
    ''' it after saving.
    ''' </summary>
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button1_Click takes the test name for its report row from cell 0 of this grid's current row.
    ''' </summary>
    Friend WithEvents DataGridView1selecttest As System.Windows.Forms.DataGridView
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txttestname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbformatname As System.Windows.Forms.ComboBox
    Friend WithEvents txtunitname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives one row per saveprint call: registration number, entry number, the fixed code
    ''' "0001" and the test name.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtyearday As System.Windows.Forms.TextBox

    Private regno As String


    ''' <summary>
    ''' Every action here reads or changes DataGridView1, not DataGridView2: F4 hides GroupBox2,
    ''' Delete removes the current row, Enter repaints and recalculates, F6 saves.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F4 Then
            GroupBox2.Hide()
        End If
        If e.KeyCode = Keys.Delete Then

            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' The delete matches the row's column 0 value plus the current entry and
                ' registration numbers; the grid row is removed only after ExecuteNonQuery
                ' returns, so an exception leaves it on screen.
                If DataGridView1.Rows.Count > 0 Then
                    cmd = New OleDbCommand("delete from newtestdonedetail where parameter=? and testdonreg=? and regno=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.CurrentRow.Cells(0).Value)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.ExecuteNonQuery()
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                End If
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' Rows with any of cells 0 to 5 selected turn hot pink and all others reset to white,
            ' while column 2 keeps blue text on wheat either way so the result cell stays
            ' distinct.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                    DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                Else
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                    DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                End If
            Next
            ' Runs after the selection pass so rows whose column 8 holds "0000" end up wheat
            ' whether or not they are selected.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(8).Value = "0000" Then
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Wheat
                End If

            Next
            formulacalculationsetup()
        End If
        If e.KeyCode = Keys.F6 Then
            saveprint()
        End If

    End Sub
    Private Sub DataGridView1fillreport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Each key press copies column 2 into column 3 before recalculating, so column 3 follows
        ' column 2.
        DataGridView1.CurrentRow.Cells(3).Value = DataGridView1.CurrentRow.Cells(2).Value
        formulacalculationsetup()
    End Sub
    Private Sub DataGridView2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Column 8 of the current row, the same column tested against "0000" below, fills
        ' txtunitname.
        txtunitname.Text = DataGridView1.CurrentRow.Cells(8).Value

        ' Same highlighting as the Enter path, except the wheat and blue styling goes to column 3
        ' here instead of column 2.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            End If
        Next
        ' For "0000" rows both the row and its column 2 are painted wheat, so column 2 shows no
        ' separate background on those rows.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(8).Value = "0000" Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Wheat
            End If
            If DataGridView1.Rows(i).Cells(8).Value = "0000" Then
                DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Wheat
            End If
        Next
        formulacalculationsetup()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        saveprint()
    End Sub
    ''' <summary>
    ''' Saves the current grid as one entry, logs it to DataGridView2, optionally prints, then moves
    ''' to the next entry number.
    ''' </summary>
    Sub saveprint()

        txtyearday.Text = " "
        ' Each settingoption row whose autoboldresult equals 1 triggers calculation1; the reader
        ' is closed before the inserts below.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            If reader(0) = 1 Then
                calculation1()
            End If
        End While
        reader.Close()
' Removes rows whose column 2 is a single space or DBNull, except rows whose column 8 is "0000",
' which are kept even when empty. After each removal the scan restarts from the top, because the
' For bound was fixed at entry and the removal shifts later rows down.
GETNULLVALUE:
        For j As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(j).Cells(2).Value = " " And DataGridView1.Rows(j).Cells(8).Value <> "0000" Then
                DataGridView1.Rows.RemoveAt(j)
                GoTo GETNULLVALUE
            End If
            If IsDBNull(DataGridView1.Rows(j).Cells(2).Value) = True And DataGridView1.Rows(j).Cells(8).Value <> "0000" Then
                DataGridView1.Rows.RemoveAt(j)
                GoTo GETNULLVALUE
            End If
        Next
        Try
            For i As Integer = 0 To DataGridView1.Rows.Count - 1


                ' One insert per grid row into 13 columns, the eleventh fixed at '0'. Grid columns
                ' 3, 5, 10 and 14 are not written, and column 9 passes through Val, so "7.5 mg" is
                ' stored as "7.5" and non-numeric text as "0".
                cmd = New OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,'0',?,?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(8).Value)
                cmd.Parameters.AddWithValue("?", "" & Val(DataGridView1.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", txtpatient.Text)
                cmd.ExecuteNonQuery()
            Next
            ' A single report row ties entry, registration, collection and report dates, patient
            ' details and txttestname together; the quoted values fill their columns with constant
            ' text.
            cmd = New OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtreportdate.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' An exception ends the remaining inserts, shows its message and falls through, so the
            ' logging, printing and increment below still run.
            MsgBox(ex.Message)

        End Try
        DataGridView2.Rows.Add(txtregno.Text, txtentryno.Text, "0001", txttestname.Text)
        ' The print prompt appears only when the checkbox on testreportform is checked.
        If testreportform.chkaskprintonebyone.Checked = True Then
            If MsgBox("DO YOU WANT PRINT ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                printsetup()
            End If
        End If
        ' Val("12") + 1 gives 13, written back as "13"; a non-numeric entry number gives Val 0, so
        ' the next entry is 1.
        txtentryno.Text = Val(txtentryno.Text) + 1
        DataGridView1.Rows.Clear()

    End Sub
    ''' <summary>
    ''' Fills column 14 with a display copy of each result and column 11 with a flag, both judged
    ''' against the low limit in column 6 and the high limit in column 7.
    ''' </summary>
    Sub calculation1()
        ' With no format selected, nothing is calculated and focus moves to cmbformatname; the
        ' caller still goes on to save.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
        Else
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(2).Value
                If IsNumeric(Val(DataGridView1.Rows(i).Cells(2).Value)) = True Then
                    ' With limits 4 and 10, a result of 12 becomes "<b>12</b>" in column 14 and 7
                    ' is copied unchanged. Val turns blank or text results into 0, so they are
                    ' bolded whenever the low limit is above 0.
                    If Val(DataGridView1.Rows(i).Cells(2).Value) < Val(DataGridView1.Rows(i).Cells(6).Value) Or Val(DataGridView1.Rows(i).Cells(2).Value) > Val(DataGridView1.Rows(i).Cells(7).Value) Then
                        DataGridView1.Rows(i).Cells(14).Value = "<b>" & DataGridView1.Rows(i).Cells(2).Value & "</b>"

                    Else
                        DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(2).Value

                    End If
                End If
                ' Flag is "$" below the low limit and "#" otherwise, then blanked when the result
                ' equals either limit. With limits 4 and 10: 2 gives "$", 7 and 12 give "#", 4 and
                ' 10 give " ".
                If Val(DataGridView1.Rows(i).Cells(2).Value) < Val(DataGridView1.Rows(i).Cells(6).Value) Then


                    DataGridView1.Rows(i).Cells(11).Value = "$"
                Else

                    DataGridView1.Rows(i).Cells(11).Value = "#"
                End If
                If Val(DataGridView1.Rows(i).Cells(2).Value) = Val(DataGridView1.Rows(i).Cells(6).Value) Then


                    DataGridView1.Rows(i).Cells(11).Value = " "

                End If
                If Val(DataGridView1.Rows(i).Cells(2).Value) = Val(DataGridView1.Rows(i).Cells(7).Value) Then


                    DataGridView1.Rows(i).Cells(11).Value = " "

                End If

            Next
        End If
    End Sub
    ''' <summary>
    ''' Save-and-print variant: gated on pathoautocal instead of autoboldresult, writes column 9
    ''' without Val, takes the test name from DataGridView1selecttest, always calls printsetup and
    ''' adds nothing to DataGridView2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        cmd = New OleDbCommand("select pathoautocal from settingoption ", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            If reader(0) = 1 Then
                calculation1()
            End If
        End While
        reader.Close()
' No "0000" exception here: any row whose column 2 is a single space or DBNull is removed,
' restarting the scan after each removal.
Getdel:
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(2).Value = " " Then
                DataGridView1.Rows.RemoveAt(i)

                GoTo Getdel
            End If

            If IsDBNull(DataGridView1.Rows(i).Cells(2).Value) = True Then

                DataGridView1.Rows.RemoveAt(i)

                GoTo Getdel
            End If

        Next

        Try

            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,'0',?,?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(8).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", txtpatient.Text)
                cmd.ExecuteNonQuery()
            Next

            cmd = New OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtreportdate.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            ' Test name comes from the current row of DataGridView1selecttest rather than
            ' txttestname.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1selecttest.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' Printing runs with no prompt, even after an insert above has failed.
        printsetup()

        ' Same increment as in saveprint: the next entry number is Val of the current one plus 1.
        txtentryno.Text = Val(txtentryno.Text) + 1
        DataGridView1.Rows.Clear()

    End Sub
End Class
