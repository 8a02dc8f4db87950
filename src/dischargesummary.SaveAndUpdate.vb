' Saves and updates discharge summaries in an OleDb database through two button handlers that
' share the form-level `cmd`, `reader` and `cnt` objects. Saving checks that the entry number is
' free, inserts the summary row, writes a log row to userwork, inserts one dischargemedicine row
' per grid row and logs that too. Updating deletes the old medicine rows and rewrites the summary
' and medicine rows inside one transaction. Both handlers then call one of two print routines,
' chosen by chkadvanceprint. The audit user, time and date come from controls on the homepage
' form.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports GenCode128

Partial Public Class dischargesummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls hold the free-text parts of the summary. Their Text values are bound in the
    ''' same order in both the insert and the update below, so adding a field means adding it to
    ''' both parameter lists.
    ''' </summary>
    Friend WithEvents RichTextBox1casetype As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1treatmentgiven As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2conditiondisc As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3furtheradvice As System.Windows.Forms.RichTextBox
    Friend WithEvents DateTimePicker2operation As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Each grid row becomes one dischargemedicine row. Only cells 1 to 4 and cell 10 are read; the
    ''' other five columns of that row come from the header controls.
    ''' </summary>
    Friend WithEvents DataGridView1diagnocis As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Its text is stored as the operation type.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBoxdisgnosis As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxhistory As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxce As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Only the picker's display text is stored as the discharge time, so the stored format follows
    ''' the picker's Format setting.
    ''' </summary>
    Friend WithEvents txtdischargetime As System.Windows.Forms.DateTimePicker
    Friend WithEvents RichTextBox1remarks As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1surgery As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1anesthesia As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1hospitalcourse As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Saves a new summary. Data is written only when the inputs pass the blank and "0" checks, the
    ''' entry number is not already in dischargesummary, and the user answers Yes in the confirm
    ''' box.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' A lone space counts as blank here, but longer runs of spaces pass this check.
        If cmbentryno.Text = "" Or cmbentryno.Text = "0" Or cmbentryno.Text = " " Then
            MsgBox("<-- Please Select Entery No -->")
            Exit Sub
        End If
        If txtregno.Text = "" Or txtregno.Text = "0" Or txtregno.Text = " " Then
            MsgBox("<-- Please Select Patient Reg No -->")
            Exit Sub
        End If
        If cmbregno.Text = "" Or cmbregno.Text = "0" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Exit Sub
        End If



        ' OleDb binds "?" placeholders by position and ignores the parameter names, so the order
        ' of each AddWithValue call must match the table's column order.
        cmd = New OleDbCommand("select * from dischargesummary where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
        reader = cmd.ExecuteReader
        ' The loop body runs at most once: the first row found means the entry number is taken.
        ' The reader is closed on both paths before the connection is used again.
        While reader.Read
            MsgBox("Please Close Box Becouse Entry No Dublicate")
            txtname.Select()
            reader.Close()
            Exit Sub
        End While : reader.Close()


        ' Choosing No leaves everything unsaved and keeps the form as it is.
        If MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Try
                ' This statement has twenty placeholders with no column list, so the table must
                ' have exactly twenty columns in this order.
                cmd = New OleDbCommand("insert into dischargesummary values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@admitdate", txtadmitdate.Text)
                cmd.Parameters.AddWithValue("@operationdate", DateTimePicker2operation.Text)
                cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1disch.Text)
                cmd.Parameters.AddWithValue("@casetype", RichTextBox1casetype.Text)
                cmd.Parameters.AddWithValue("@treatmentgiven", RichTextBox1treatmentgiven.Text)
                cmd.Parameters.AddWithValue("@conditiondisch", RichTextBox2conditiondisc.Text)
                cmd.Parameters.AddWithValue("@furtheradvice", RichTextBox3furtheradvice.Text)
                cmd.Parameters.AddWithValue("@operationtype", TextBox2.Text)
                cmd.Parameters.AddWithValue("@admittime", txtadmittime.Text)
                cmd.Parameters.AddWithValue("@dischtime", txtdischargetime.Text)
                cmd.Parameters.AddWithValue("@drconsultant", cmbconsultant.Text)
                cmd.Parameters.AddWithValue("@diagnosis", RichTextBoxdisgnosis.Text)
                cmd.Parameters.AddWithValue("@history", RichTextBoxhistory.Text)
                cmd.Parameters.AddWithValue("@ce", RichTextBoxce.Text)
                cmd.Parameters.AddWithValue("@remarks", RichTextBox1remarks.Text)
                cmd.Parameters.AddWithValue("@surgery", RichTextBox1surgery.Text)
                cmd.Parameters.AddWithValue("@anesthesia", RichTextBox1anesthesia.Text)
                cmd.Parameters.AddWithValue("@hospitalcourse", RichTextBox1hospitalcourse.Text)
                cmd.ExecuteNonQuery() ' storing new record'
            Catch ex As Exception
                ' On failure the handler stops here, so neither the userwork log nor any medicine
                ' row is written for this entry.
                MsgBox("<-- Please Check Discharge Summary [ Type Letter ] -->") : Exit Sub
            End Try
            ' Each userwork row is ten columns: the screen name, the action, four bound values, a
            ' fixed '0', then three more bound values. The workdate and today values both come
            ' from the same homepage picker.
            cmd = New OleDbCommand("insert into userwork values('DISCHARGE SUMMARY','NEW',?,?,?,?,'0',?,?,? )", cnt)
            cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
            cmd.Parameters.AddWithValue("@workdate", homepage.DATETIMEPIKER1today.Text)
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
            cmd.Parameters.AddWithValue("@today", homepage.DATETIMEPIKER1today.Text)
            cmd.ExecuteNonQuery() ' storing new record'

            ' No transaction wraps this path. If row 3 of 5 fails, rows 1 and 2 stay stored, the
            ' method exits, and neither the medicine log nor the print runs.
            If DataGridView1diagnocis.Rows.Count > 0 Then
                For inti As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
                    Try
                        cmd = New OleDbCommand("insert into dischargemedicine values(?,?, ?,?,?,?,?, ?,?,?)", cnt)
                        ' Concatenating with "" turns an empty cell's Nothing into an empty
                        ' string, so the parameter always gets a string.
                        cmd.Parameters.AddWithValue("@col1", DataGridView1diagnocis.Rows(inti).Cells(1).Value & "")
                        cmd.Parameters.AddWithValue("@col2", DataGridView1diagnocis.Rows(inti).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("@col3", DataGridView1diagnocis.Rows(inti).Cells(3).Value & "")
                        cmd.Parameters.AddWithValue("@col4", DataGridView1diagnocis.Rows(inti).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                        cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                        cmd.Parameters.AddWithValue("@parentname", txtparentname.Text)
                        cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1disch.Text)
                        cmd.Parameters.AddWithValue("@consultant", cmbconsultant.Text)
                        cmd.Parameters.AddWithValue("@col10", DataGridView1diagnocis.Rows(inti).Cells(10).Value & "")
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("<-- Please Check Discharge Summary medicine -->") : Exit Sub
                    End Try
                Next
                cmd = New OleDbCommand("insert into userwork values('DISCHARGE SUMMARY-MEDICINE','NEW',?,?,?,?,'0',?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                cmd.Parameters.AddWithValue("@workdate", homepage.DATETIMEPIKER1today.Text)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@today", homepage.DATETIMEPIKER1today.Text)
                cmd.ExecuteNonQuery() ' storing new record'
            End If

            ' Printing runs only after the summary and every medicine row were stored.
            If chkadvanceprint.Checked = True Then
                advanceprintsetup()
            Else

                dischargesummaryprint()
            End If

            ' Keeps the used number in the drop-down list and moves on to the next one. For
            ' example, "15" is added to the list and the text becomes 16. Val returns 0 for
            ' non-numeric text, so text like "A7" would become 1.
            cmbentryno.Items.Add(cmbentryno.Text)
            cmbentryno.Text = Val(cmbentryno.Text) + 1
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Updates an existing summary identified by cmbentryno. It uses a transaction so that the
    ''' removal of the old medicine rows and the writing of the new rows succeed or fail together.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If cmbentryno.Text = "" Or cmbentryno.Text = "0" Or cmbentryno.Text = " " Then
            MsgBox("<-- Please Select Entery No -->")
            Exit Sub
        End If
        If txtregno.Text = "" Or txtregno.Text = "0" Or txtregno.Text = " " Then
            MsgBox("<-- Please Select Patient Reg No -->")
            Exit Sub
        End If

        ' Choosing No skips the transaction entirely, so nothing is deleted or changed.
        If MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing

            Try
                ' BeginTransaction is inside the Try, so if it throws, tran stays Nothing and the
                ' rollback below is skipped.
                tran = cnt.BeginTransaction()
                ' Old medicine rows are deleted first so that the re-insert below does not add
                ' duplicates. The delete is keyed on txtentryno, while the update is keyed on
                ' cmbentryno.
                cmd = New OleDbCommand("delete from dischargemedicine where dischargeno=?", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("@dischargeno", txtentryno.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                If tran IsNot Nothing Then tran.Rollback()
                MsgBox("<-- Please Check Discharge Summary [ Entry no,Discgarge No ] -->")
                Exit Sub
            End Try

            Try
                cmd = New OleDbCommand("update dischargesummary set regno=?,admittdate=?,operationdate=?,dischargedate=?,casetype=?,treatmentgiven=?,conditiondisch=?,furtheradvice=?,operationtype=?,admitttime=?,dischtime=?,drconsultant=?,Diagnosis=?,patienthistory=?,patientce=?,patientremarks=?,patientsurgery=?,patientanesthesia=?,patienthospitalcourse=? where entryno=?", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                ' Only the admit date is sent as text in "dd-MMM-yyyy" form: a two-digit day, an
                ' abbreviated month name and a four-digit year. The other dates go in as the
                ' pickers' display text.
                cmd.Parameters.AddWithValue("@admittdate", txtadmitdate.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("@operationdate", DateTimePicker2operation.Text)
                cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1disch.Text)
                cmd.Parameters.AddWithValue("@casetype", RichTextBox1casetype.Text)
                cmd.Parameters.AddWithValue("@treatmentgiven", RichTextBox1treatmentgiven.Text)
                cmd.Parameters.AddWithValue("@conditiondisch", RichTextBox2conditiondisc.Text)
                cmd.Parameters.AddWithValue("@furtheradvice", RichTextBox3furtheradvice.Text)
                cmd.Parameters.AddWithValue("@operationtype", TextBox2.Text)
                cmd.Parameters.AddWithValue("@admitttime", txtadmittime.Text)
                cmd.Parameters.AddWithValue("@dischtime", txtdischargetime.Text)
                cmd.Parameters.AddWithValue("@drconsultant", cmbconsultant.Text)
                cmd.Parameters.AddWithValue("@Diagnosis", RichTextBoxdisgnosis.Text)
                cmd.Parameters.AddWithValue("@patienthistory", RichTextBoxhistory.Text)
                cmd.Parameters.AddWithValue("@patientce", RichTextBoxce.Text)
                cmd.Parameters.AddWithValue("@patientremarks", RichTextBox1remarks.Text)
                cmd.Parameters.AddWithValue("@patientsurgery", RichTextBox1surgery.Text)
                cmd.Parameters.AddWithValue("@patientanesthesia", RichTextBox1anesthesia.Text)
                cmd.Parameters.AddWithValue("@patienthospitalcourse", RichTextBox1hospitalcourse.Text)
                ' The WHERE value is bound last because its placeholder is the last "?" in the
                ' statement.
                cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                cmd.ExecuteNonQuery() 'UPDATE-ing record'
                ' This log row is part of the transaction, so it is undone if a later medicine
                ' insert rolls back.
                cmd = New OleDbCommand("insert into userwork values('DISCHARGE SUMMARY','UPDATE',?,?,?,?,'0',?,?,? )", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                cmd.Parameters.AddWithValue("@workdate", homepage.DATETIMEPIKER1today.Text)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@today", homepage.DATETIMEPIKER1today.Text)
                cmd.ExecuteNonQuery() ' storing new record'
            Catch ex As Exception
                ' Only a message is shown here. Execution continues with the transaction still
                ' open.
                MsgBox(ex.Message)
            End Try

            If DataGridView1diagnocis.Rows.Count > 0 Then
                ' If a row fails, the whole update, including the deletion of the old rows, is
                ' rolled back and the method exits. The medicine log row and the
                ' print are skipped.
                For inti As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
                    Try
                        cmd = New OleDbCommand("insert into dischargemedicine values(?,?, ?,?,?,?,?, ?,?,?)", cnt)
                        cmd.Transaction = tran
                        cmd.Parameters.AddWithValue("@col1", DataGridView1diagnocis.Rows(inti).Cells(1).Value & "")
                        cmd.Parameters.AddWithValue("@col2", DataGridView1diagnocis.Rows(inti).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("@col3", DataGridView1diagnocis.Rows(inti).Cells(3).Value & "")
                        cmd.Parameters.AddWithValue("@col4", DataGridView1diagnocis.Rows(inti).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                        cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                        cmd.Parameters.AddWithValue("@parentname", txtparentname.Text)
                        cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1disch.Text)
                        cmd.Parameters.AddWithValue("@consultant", cmbconsultant.Text)
                        cmd.Parameters.AddWithValue("@col10", DataGridView1diagnocis.Rows(inti).Cells(10).Value & "")
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        tran.Rollback()
                        MsgBox("<-- Please Check Discharge Summary [ Medicine ] -->") : Exit Sub
                    End Try
                Next
                ' Commit happens only after every grid row is inserted.
                tran.Commit()
                ' This runs after Commit, so no Transaction is set on the command, and the row is
                ' written outside the committed unit.
                cmd = New OleDbCommand("insert into userwork values('DISCHARGE SUMMARY-MEDICINE','UPDATE',?,?,?,?,'0',?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@entryno", cmbentryno.Text)
                cmd.Parameters.AddWithValue("@workdate", homepage.DATETIMEPIKER1today.Text)
                cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@today", homepage.DATETIMEPIKER1today.Text)
                cmd.ExecuteNonQuery() ' storing new record'
            End If
            ' After Commit or Rollback, an OleDbTransaction's Connection is Nothing. So this
            ' commit runs only when the grid was empty and the transaction is still pending.
            If tran.Connection IsNot Nothing Then tran.Commit()

            ' Printing happens after the data is committed, with the same choice between two
            ' routines as in the save handler.
            If chkadvanceprint.Checked = True Then
                advanceprintsetup()
            Else
                dischargesummaryprint()
            End If
        End If

    End Sub
End Class
