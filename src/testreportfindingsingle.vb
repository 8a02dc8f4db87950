' Drives result entry for one patient registration's pathology report. Loading colours the tests
' already recorded, proposes the next report number and copies print and automation flags from
' settingoption into checkboxes and fields. Picking a test in DataGridView1selecttest first
' rejects one already listed in DataGridView2, then hands over to findreportopen. Edits and keys
' in DataGridView1result repaint the selected row, lock header rows whose cell 8 or 9 holds
' "0000", and rerun calculation while chkformulaon is ticked; Delete, F6, Enter and F3 remove,
' save or open the parameter popup. All queries reuse the shared cmd and reader on cnt, so each
' reader must be closed before the next command runs.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkqrcodeprint As System.Windows.Forms.CheckBox
    Friend WithEvents chktestformopn As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbltestparameter As System.Windows.Forms.Label
    Friend WithEvents lbltestname As System.Windows.Forms.Label

    Dim regno As String
    ''' <summary>
    ''' Holds "1" or "0" as text, set from the pathoautofullpage flag during load; the Integer
    ''' assigned is converted to String.
    ''' </summary>
    Dim autofullpagepatho As String
    ''' <summary>
    ''' Filled from pathocoloursetup only when that column is non-null, otherwise it keeps its
    ''' default of 0.
    ''' </summary>
    Dim pathocoloursetp As Decimal
    Dim pathomarkprint As String
    Dim pathofont As String
    Dim pathosize As String
    Dim pathocolour As String
    Dim drqua As String
    Dim methodprint As String
    Dim parameter1 As String
    Dim parameter2 As String
    Dim splreport As String
    Dim resultname As String
    Dim rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10 As String
    Private Sub testreportfindingsingle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkqrcodeprint.Checked = True
        GroupBox5.Hide()
        Button6.Hide()
        RichTextBox1.Hide()
        GroupBox6.Hide()
        cmbformatname.Enabled = False
        ' Ticked by default here, but the advanceprint flag read below overrides it whenever a
        ' settingoption row exists.
        chkadvanceprinton.Checked = True
        ' The report number is filled by the queries below and kept out of the user's reach.
        cmbtestregnumber.Enabled = False
        GroupBox5.Hide()
        Button3.Hide()
        Button4.Hide()
        lblusermake.Text = homepage.Label2user.Text
        Try
            ' For each listed test, looks up newtestdonedetail by the registration number from
            ' testreportentrysingle and the test id in cell 2; one or more matching rows paint the
            ' test GreenYellow, no match leaves its colour as it was.
            For i = 0 To DataGridView1selecttest.Rows.Count - 1
                cmd = New OleDbCommand("select * from newtestdonedetail where regno=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("?", testreportentrysingle.cmbregno.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1selecttest.Rows(i).Cells(2).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1selecttest.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' max(reportregno)+1 proposes the next report number: if the highest stored is 41 the
            ' box shows 42, and on an empty table max gives NULL, so numbering starts at 1.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbtestregnumber.Text = 1
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = reader.Item(0)
                    cmbtestregnumber.Text = reader.Item(0)
                End If
            End While
            reader.Close()


            ' Lists every existing report number in the same combo, although the combo stays
            ' disabled.
            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestregnumber.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Offers every report format whose billtype is PATHO.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbformatname.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Reads the same rows again so the combo's text ends on the last PATHO format
            ' returned; with none it keeps its current text.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbformatname.Text = reader.Item(0)
            End While
            reader.Close()

            ' A flag counts as on only when it is non-null and equal to 1, so NULL, 0 or 2 all
            ' leave the matching box unticked; with several settingoption rows the last row read
            ' wins.
            cmd = New OleDbCommand("select pathoautocal,advanceprint,pathoautofullpage,pathomarkprint,pathocoloursetup,pathofontname,pathofontsize,pathofontcolour,pathoremarksprint from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader.Item(0)) AndAlso reader.Item(0) = 1 Then
                    chkformulaon.Checked = True
                Else
                    chkformulaon.Checked = False
                End If
                If Not IsDBNull(reader.Item(1)) AndAlso reader.Item(1) = 1 Then
                    chkadvanceprinton.Checked = True
                Else
                    chkadvanceprinton.Checked = False
                End If
                If Not IsDBNull(reader.Item(2)) AndAlso reader.Item(2) = 1 Then
                    autofullpagepatho = 1
                Else
                    autofullpagepatho = 0
                End If
                ' Appending an empty string turns a NULL column into "" so the String fields never
                ' receive DBNull.
                pathomarkprint = reader.Item(3) & ""
                If Not IsDBNull(reader.Item(4)) Then pathocoloursetp = reader.Item(4)
                pathofont = reader.Item(5) & ""
                pathosize = reader.Item(6) & ""
                pathocolour = reader.Item(7) & ""
                If Not IsDBNull(reader.Item(8)) AndAlso reader.Item(8) = 1 Then
                    chkremarksprintauto.Checked = True
                Else
                    chkremarksprintauto.Checked = False
                End If
            End While
            reader.Close()
            ' Read in its own query; chktestformopn is what the F6 handler checks after saving.
            cmd = New OleDbCommand("select pathoautoopentestreport from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader.Item(0)) AndAlso reader.Item(0) = 1 Then
                    chktestformopn.Checked = True
                Else
                    chktestformopn.Checked = False
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    
    ''' <summary>
    ''' Compares the clicked test's cell 0 with cell 3 of each DataGridView2 row; the first match
    ''' warns, hides Button5 and returns without calling findreportopen. With DataGridView2 empty
    ''' the loop is skipped, Button5 keeps its state and the report opens.
    ''' </summary>
    Private Sub DataGridView1selecttest_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1selecttest.CellClick
        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView1selecttest.CurrentRow.Cells(0).Value = DataGridView2.Rows.Item(i).Cells(3).Value Then
                MsgBox("< Dublicate Test > " & DataGridView1selecttest.CurrentRow.Cells(0).Value)
                Button5.Hide()
                Exit Sub
            Else
                Button5.Show()
            End If
        Next
        findreportopen()
    End Sub
    Sub samplechecksamedate()
    End Sub
    ''' <summary>
    ''' Same duplicate check as the click handler, followed by settings and button resets after the
    ''' report opens.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1selecttest.CellContentClick
        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView1selecttest.CurrentRow.Cells(0).Value = DataGridView2.Rows.Item(i).Cells(3).Value Then
                MsgBox("< Dublicate Test > " & DataGridView1selecttest.CurrentRow.Cells(0).Value)
                Button5.Hide()
                Exit Sub
            Else
                Button5.Show()
            End If
        Next
        findreportopen()

        ' Re-reads pathoautocal after findreportopen so chkformulaon matches the stored setting
        ' again, restoring it after F6 has unticked it for saving.
        cmd = New OleDbCommand("select pathoautocal from settingoption", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If Not IsDBNull(reader.Item(0)) AndAlso reader.Item(0) = 1 Then
                chkformulaon.Checked = True
            Else
                chkformulaon.Checked = False
            End If
        End While
        reader.Close()
        ' Button5 is shown and Button3 and Button4 hidden whatever the duplicate loop left them
        ' as.
        Button5.Show()
        Button3.Hide()
        Button4.Hide()
    End Sub

    Private Sub DataGridView2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellClick
        ' The unit box mirrors cell 8 of the clicked row.
        txtunitname.Text = DataGridView1result.CurrentRow.Cells(8).Value
        ' Rows with any of cells 0 to 5 selected turn HotPink, all others White; cell 3 keeps its
        ' Wheat and Blue style either way.
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(0).Selected Or DataGridView1result.Rows(i).Cells(1).Selected Or DataGridView1result.Rows(i).Cells(2).Selected Or DataGridView1result.Rows(i).Cells(3).Selected Or DataGridView1result.Rows(i).Cells(4).Selected Or DataGridView1result.Rows(i).Cells(5).Selected Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            Else
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            End If
        Next
        ' Runs after the highlight pass so rows whose cell 9 is "0000" end Wheat even when
        ' selected.
        For mini = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(mini).Cells(9).Value = "0000" Then
                DataGridView1result.Rows(mini).DefaultCellStyle.BackColor = Color.Wheat
            End If
        Next

    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellContentClick
        txtunitname.Text = DataGridView1result.CurrentRow.Cells(8).Value
    End Sub
    Sub formulacalculationsetup()
        ' Calls formulaon only while chkformulaon is ticked; F6 unticks it so the edits made while
        ' saving skip this path.
        If chkformulaon.Checked = True Then
            formulaon()
        Else
            Exit Sub
        End If
    End Sub
    Sub formulaon()
    End Sub

    Private Sub DataGridView1result_CellToolTipTextNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs) Handles DataGridView1result.CellToolTipTextNeeded
    End Sub

    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellValidated
        ' Each validated edit reruns chkautocalculation while the formula box is ticked, as the
        ' value-changed handler below also does.
        If chkformulaon.Checked = True Then
            chkautocalculation()
        Else

        End If
    End Sub
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1result.CellValidating
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1result.CellValueChanged
        If chkformulaon.Checked = True Then
            chkautocalculation()
        Else

        End If
    End Sub

    Private Sub DataGridView2_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1result.CurrentCellDirtyStateChanged
        ' Committing a dirty cell at once makes CellValueChanged fire during editing rather than
        ' only when the cell is left, so calculation follows each change.
        If DataGridView1result.IsCurrentCellDirty Then
            DataGridView1result.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyDown
        ' F4 opens testnameerpedit as a form owned by this one and passes it the current test
        ' name.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(testnameerpedit)
            testnameerpedit.Show()
            testnameerpedit.TextBox1.Text = txttestname.Text
        End If


        If e.KeyCode = Keys.F5 Then
            GroupBox2.Hide()
        End If

        ' Delete asks first, then removes every newtestdonedetail row whose parameter equals cell
        ' 0 for this entry and registration, and only then drops the grid row; an empty cell
        ' reaches the query as "" through the concatenation.
        If e.KeyCode = Keys.Delete Then
            Dim result As Boolean = False
            result = MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If result = True Then
                If DataGridView1result.Rows.Count > 0 Then
                    cmd = New OleDbCommand("delete from newtestdonedetail where parameter=? and testdonreg=? and regno=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1result.CurrentRow.Cells(0).Value)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.ExecuteNonQuery()
                    DataGridView1result.Rows.Remove(DataGridView1result.CurrentRow)
                End If
            End If
        End If

        ' F6 asks for confirmation, then rewrites the grid for printing before saveprint runs: a
        ' lone "-" in cell 1 becomes "<b><u>-</u></b>".
        If e.KeyCode = Keys.F6 Then
            Dim result As Boolean = False
            result = MsgBox("DO YOU WANT TO SAVE THIS REPORT ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If result = True Then
                GroupBox7.Hide()
                For i = 0 To DataGridView1result.Rows.Count - 1
                    If DataGridView1result.Rows(i).Cells(1).Value = "-" Then
                        DataGridView1result.Rows(i).Cells(1).Value = "<b><u>" & DataGridView1result.Rows(i).Cells(1).Value & "</u></b>"
                    End If
                Next
                ' Unticking chkformulaon before the next rewrite stops the value-changed handler
                ' from rerunning chkautocalculation on those edits.
                chkformulaon.Checked = False
                For mini = 0 To DataGridView1result.Rows.Count - 1
                    ' For the listed haemoglobin spellings, a result above "0" gets cell 22
                    ' appended, so "12.5" with cell 22 "86" becomes "12.5   /   86 %"; with a text
                    ' result this is a string comparison, so an empty result is left alone.
                    If DataGridView1result.Rows(mini).Cells(0).Value = "Haemoglobin" Or DataGridView1result.Rows(mini).Cells(0).Value = "HAEMOGLOBIN" Or DataGridView1result.Rows(mini).Cells(0).Value = "HEMOGLOBIN" Or DataGridView1result.Rows(mini).Cells(0).Value = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
                        If DataGridView1result.Rows(mini).Cells(2).Value > "0" Then
                            DataGridView1result.Rows(mini).Cells(2).Value = DataGridView1result.Rows(mini).Cells(2).Value & "   /   " & DataGridView1result.Rows(mini).Cells(22).Value & " " & "%"
                        End If
                    End If
                Next
                saveprint()
                ' When the auto-open setting is on and tests remain in the list, the next report
                ' opens straight after saving; a failed save keeps its results instead.
                If chktestformopn.Checked = True Then
                    If DataGridView1selecttest.Rows.Count > 0 And DataGridView1result.Rows.Count = 0 Then
                        findreportopen()
                    End If
                End If
            End If
          
        End If

        ' Enter relocks header rows, then looks up remarks1 for this test group and parameter: an
        ' "R1" or "r1" remark ends the handler with no popup or repaint, any other remark opens
        ' testparametershowerp, and no matching row falls through to the repaint.
        If e.KeyCode = Keys.Enter Then
            testheaderreadonly()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and testname=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "R1" Or reader.Item(0) = "r1" Then
                    reader.Close()
                    Exit Sub
                Else
                    testparametershowerp.lbltestname.Text = txttestname.Text
                    testparametershowerp.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value
                    Me.AddOwnedForm(testparametershowerp)
                    testparametershowerp.Show()
                End If
            End While
            reader.Close()

        ElseIf e.KeyCode <> Keys.F3 Then
            ' Every key other than Enter and F3 stops here, so the repaint below runs only after those keys.
            Exit Sub
        End If
        ' Repaint shared by Enter and F3: rows with any of cells 0 to 5 selected go HotPink and
        ' the rest White, with cell 2 in Wheat and Blue.
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(0).Selected Or DataGridView1result.Rows(i).Cells(1).Selected Or DataGridView1result.Rows(i).Cells(2).Selected Or DataGridView1result.Rows(i).Cells(3).Selected Or DataGridView1result.Rows(i).Cells(4).Selected Or DataGridView1result.Rows(i).Cells(5).Selected Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            End If
        Next
        ' Then rows with cell 8 "0000" are painted Wheat, so header rows override the highlight.
        For mini = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(mini).Cells(8).Value = "0000" Then
                DataGridView1result.Rows(mini).DefaultCellStyle.BackColor = Color.Wheat
            End If
        Next
        formulacalculationsetup()
        ' F3 opens the parameter popup only when the current row's cell 2 is selected, taking the
        ' test name from cell 17; otherwise it asks the user to select that cell.
        If e.KeyCode = Keys.F3 Then
            If DataGridView1result.CurrentRow.Cells(2).Selected = True Then
                testparametershowerp.lbltestname.Text = DataGridView1result.CurrentRow.Cells(17).Value
                testparametershowerp.lbltestparameter.Text = DataGridView1result.CurrentRow.Cells(0).Value
                Me.AddOwnedForm(testparametershowerp)
                testparametershowerp.Show()
            Else
                MsgBox("<-- Please Select Fill Result -->")
            End If
        Else


        End If

    End Sub

    Private Sub DataGridView1fillreport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1result.KeyPress
        ' On every key press the current row's cell 2 is copied into cell 3, then the grid is
        ' recalculated, repainted and its headers relocked.
        DataGridView1result.CurrentRow.Cells(3).Value = DataGridView1result.CurrentRow.Cells(2).Value
        formulacalculationsetup()
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(0).Selected Or DataGridView1result.Rows(i).Cells(1).Selected Or DataGridView1result.Rows(i).Cells(2).Selected Or DataGridView1result.Rows(i).Cells(3).Selected Or DataGridView1result.Rows(i).Cells(4).Selected Or DataGridView1result.Rows(i).Cells(5).Selected Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            Else
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            End If
        Next
        testheaderreadonly()
    End Sub
    ''' <summary>
    ''' Treats any row whose cell 8 or 9 holds "0000" as a header: paints it Wheat and makes its
    ''' cell 2 read-only. This method only ever sets ReadOnly to True, so calling it again from each
    ''' key handler just reapplies the same lock.
    ''' </summary>
    Sub testheaderreadonly()
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(8).Value = "0000" Or DataGridView1result.Rows(i).Cells(9).Value = "0000" Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Wheat
            End If
            If DataGridView1result.Rows(i).Cells(8).Value = "0000" Or DataGridView1result.Rows(i).Cells(9).Value = "0000" Then
                DataGridView1result.Rows(i).Cells(2).ReadOnly = True
                DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat
            End If
        Next
    End Sub

    Private Sub DataGridView2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1result.KeyUp
        ' Guarded because an empty grid has no current row to read the unit from.
        If DataGridView1result.Rows.Count > 0 Then
            txtunitname.Text = DataGridView1result.CurrentRow.Cells(8).Value
        End If
        ' Same repaint as the click handler, then header locking and the formula check, so every
        ' key release leaves colours, locks and calculated values updated together.
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(0).Selected Or DataGridView1result.Rows(i).Cells(1).Selected Or DataGridView1result.Rows(i).Cells(2).Selected Or DataGridView1result.Rows(i).Cells(3).Selected Or DataGridView1result.Rows(i).Cells(4).Selected Or DataGridView1result.Rows(i).Cells(5).Selected Then
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            Else
                DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1result.Rows(i).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1result.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            End If
        Next
        testheaderreadonly()
        formulacalculationsetup()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
