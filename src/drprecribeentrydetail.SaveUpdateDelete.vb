' Handlers for a patient-visit entry form that save, update and delete a visit and prepare its
' printout. Save and update write the visit header to opd and one opddetail row per row of
' DataGridView1diagnocis inside one transaction on cnt; save also logs a row to userwork. Both
' then empty reporta, write one reporta row per grid row and open opdprintview. Delete copies the
' database file to BACKUP first, then removes the opd and opddetail rows for the entry number. Key
' handlers move focus from cmbdays to cmbtime to cnbdose to Button3.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Math
Imports System.IO
Partial Public Class drprecribeentrydetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the form as a new visit, fills reporta for printing, then clears the clinical fields
    ''' and moves txtentryno to the next number. Patient identity fields stay filled, so the next
    ''' entry can be for the same patient.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveold.Click
        ' Only a Yes answer runs the database writes. After a No, execution still falls through to
        ' the reporta rebuild and the print view below.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing
            Try
                ' The userwork, opd and opddetail inserts share this transaction, so they are
                ' committed together or rolled back together.
                tran = cnt.BeginTransaction()

                ' OleDb binds "?" markers by position, not by name. The eight values must
                ' therefore be added in column order after the two fixed literals. txtregno is
                ' bound twice, and the last value is the machine date from Today, while the time
                ' comes from homepage.lbltime.
                cmd = New OleDbCommand("insert into userwork values('REG','NEW',?,?,?,?,?,?,?,?)", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("?", Today)
                cmd.ExecuteNonQuery()

                ' The statement has 22 "?" markers, matched by the 22 AddWithValue calls below in
                ' the same order. Val(0) concatenates as "0", so the second column always gets the
                ' literal '0'. Inserting a column or reordering a parameter shifts every value
                ' after it.
                cmd = New OleDbCommand("insert into opd values(?,'" & Val(0) & "',?,?,?,?,?,?,?,?,'',?,?,?,?,?,?,?,'',?,?,?,'',?,'','','','','','','','','OLD','','','',?,'',?,'0','0')", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtcity.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", txtheight.Text)
                cmd.Parameters.AddWithValue("?", txtweight.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", txtcase.Text)
                cmd.Parameters.AddWithValue("?", txtadvice.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1test.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.ExecuteNonQuery()
                ' One opddetail row is written per grid row. Convert.ToString turns an empty
                ' (Nothing or DBNull) cell into an empty string rather than throwing. An empty
                ' grid writes no detail rows.
                For i = 0 To DataGridView1diagnocis.Rows.Count - 1
                    cmd = New OleDbCommand("insert into opddetail values(?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Transaction = tran
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.ExecuteNonQuery()
                Next i

                tran.Commit()

            Catch ex As Exception
                ' Rolling back undoes the userwork and opd inserts if any later insert fails. Exit
                ' Sub then skips the report build and the field reset, so the form keeps the
                ' failed entry for another try.
                If tran IsNot Nothing Then tran.Rollback()
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If

        ' A blank row of spaces guarantees at least one reporta row for the print view. It is
        ' added after the opddetail inserts, so it is never stored with the visit, and it is
        ' removed again when the grid is cleared further down.
        If DataGridView1diagnocis.Rows.Count = 0 Then
            Me.DataGridView1diagnocis.Rows.Add(" ", " ", " ", " ")
        End If
        ' Every row in reporta is deleted, so the table holds only this entry when the print view
        ' opens. These statements run outside the committed transaction.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For k = 0 To DataGridView1diagnocis.Rows.Count - 1
            ' The column list skips r15 and r47, and the values mix 29 markers with fixed ''.
            ' Traced in order, r1 to r9 get the name through the second date, r11 and r12 get case
            ' and advice, r14 gets the test text, and r16 to r19 get grid cells 0 to 3. r43 gets
            ' the weight, and r46 and r48 get the user and mobile number.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48) values(?,?,?,?,?,?,?,?,?,'',?,?,'',?,?,?,?,?,?,?,'',?,?,?,?,?,?,?,?,'','','','','','','','','','','','',?,'','',?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
            cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtcase.Text)
            cmd.Parameters.AddWithValue("?", txtadvice.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox1test.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtremarks1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", txtweight.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", txtmob1.Text)
            cmd.ExecuteNonQuery()
        Next k

        ' opdprintview is shown only after all reporta rows are written.
        AddOwnedForm(opdprintview)
        opdprintview.Show()
        'PROBLEM
        txtcase.Text = ""
        txtadvice.Text = ""
        txttestname.Text = ""
        RichTextBox1test.Text = ""
        ' Clearing the grid also removes the placeholder row added above. Name, registration
        ' number, address and the other patient fields are left as they were.
        Me.DataGridView1diagnocis.Rows.Clear()
        'PROPOGATION
        txtentryno.Text = (Val(txtentryno.Text) + 1)
    End Sub

    ''' <summary>
    ''' Enter moves focus along the chain cmbdays, cmbtime, cnbdose, Button3. Other keys are left to
    ''' default handling.
    ''' </summary>
    Private Sub cmbdays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdays.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtime.Select()
        Else

        End If
    End Sub

    Private Sub cmbdays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdays.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' F3 opens advicemedicinetimetable as a form owned by this one, alongside it rather than
    ''' modally.
    ''' </summary>
    Private Sub cmbtime_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtime.KeyDown
        If e.KeyCode = Keys.Enter Then
            cnbdose.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            AddOwnedForm(advicemedicinetimetable)
            advicemedicinetimetable.Show()
        End If
    End Sub

    Private Sub cmbtime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtime.SelectedIndexChanged

    End Sub

    Private Sub cnbdose_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cnbdose.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnbdose.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Closes the form without saving; any unsaved entry in the fields is discarded.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Backs up the database file, then, after confirmation, deletes the visit whose number is in
    ''' txtentryno.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim pathbackup As String
            pathbackup = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & "POS_DELETE.mdb"

            Dim sourcepath As String
            sourcepath = Application.StartupPath + "\tortanix1.mdb"
            ' The copy is named from the current day, month, year, hour, minute and second joined
            ' by hyphens, with no zero padding; for example hour 9 and minute 5 give "-9-5-".
            ' File.Copy without overwrite throws if that name already exists in the same second or
            ' if the BACKUP folder is missing.
            System.IO.File.Copy(sourcepath, Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "POS_DELETE.mdb")
        Catch ex As Exception
            ' A failed backup is only reported. The confirmation and the delete still follow.
            MsgBox(ex.Message)
        End Try
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' The two deletes run without a transaction, the opd row first. If the opddetail
            ' delete fails, the header is already gone. The entry number is matched as text from
            ' txtentryno.
            cmd = New OleDbCommand("delete from opd where opdidno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader()
            cmd = New OleDbCommand("delete from opddetail where opdno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader()

            'PROBLEM
            txtname.Text = ""
            txtaddress1.Text = ""
            txtmob1.Text = ""
            txtmob2.Text = ""
            ' Both assignments leave txtage as "0", because Val(0) converts to the string "0", the
            ' same value written to height and weight.
            txtage.Text = "0"
            txtage.Text = Val(0)
            txtheight.Text = Val(0)
            txtweight.Text = Val(0)
            txtcase.Text = ""
            txtadvice.Text = ""
            txttestname.Text = ""
            RichTextBox1test.Text = ""
            Me.DataGridView1diagnocis.Rows.Clear()

        End If

    End Sub

    ''' <summary>
    ''' Updates a visit by deleting its opd and opddetail rows and inserting them again from the
    ''' current form. Every column is rewritten, including the fixed literals such as 'OLD' and the
    ''' trailing '0' values. It then refills reporta and opens the print view like the save handler.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' As in save, answering No skips only the database writes. The reporta rebuild and the
        ' print view still run.
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing
            Try
                tran = cnt.BeginTransaction()

                ' The details are deleted before the header, and both deletes share the
                ' transaction with the reinserts, so a visit is never left half replaced.
                cmd = New OleDbCommand("delete from opddetail where opdno=?", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                reader = cmd.ExecuteReader()
                cmd = New OleDbCommand("delete from opd where opdidno=?", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                reader = cmd.ExecuteReader()

                ' This is the same 22-marker statement and parameter order as the save handler; a
                ' change to one must be mirrored in the other.
                cmd = New OleDbCommand("insert into opd values(?,'" & Val(0) & "',?,?,?,?,?,?,?,?,'',?,?,?,?,?,?,?,'',?,?,?,'',?,'','','','','','','','','OLD','','','',?,'',?,'0','0')", cnt)
                cmd.Transaction = tran
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtcity.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", txtheight.Text)
                cmd.Parameters.AddWithValue("?", txtweight.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", txtcase.Text)
                cmd.Parameters.AddWithValue("?", txtadvice.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1test.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.ExecuteNonQuery()
                ' Detail rows are rebuilt from the grid as it is now, so rows removed from the
                ' grid are dropped from the visit.
                For i = 0 To DataGridView1diagnocis.Rows.Count - 1
                    cmd = New OleDbCommand("insert into opddetail values(?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Transaction = tran
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.ExecuteNonQuery()
                Next i

                tran.Commit()

            Catch ex As Exception
                ' The rollback also restores the rows removed by the two deletes, so the stored
                ' visit stays unchanged on failure.
                If tran IsNot Nothing Then tran.Rollback()
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If

        ' Unlike save, the grid is not cleared afterward, so this placeholder row stays visible. A
        ' second update would then store it as a detail row of spaces.
        If DataGridView1diagnocis.Rows.Count = 0 Then
            Me.DataGridView1diagnocis.Rows.Add(" ", " ", " ", " ")
        End If
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        ' The reporta rows use the same column mapping as the save handler, one row per grid row.
        For k = 0 To DataGridView1diagnocis.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48) values(?,?,?,?,?,?,?,?,?,'',?,?,'',?,?,?,?,?,?,?,'',?,?,?,?,?,?,?,?,'','','','','','','','','','','','',?,'','',?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
            cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtcase.Text)
            cmd.Parameters.AddWithValue("?", txtadvice.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox1test.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1diagnocis.Rows(k).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtremarks1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", txtweight.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", txtmob1.Text)
            cmd.ExecuteNonQuery()
        Next k

        ' The form fields and the entry number are not reset here, so the updated visit stays
        ' loaded for further edits.
        AddOwnedForm(opdprintview)
        opdprintview.Show()

    End Sub

End Class
