' Saves an eye discharge summary and its grid of detail rows to the database, reloads a saved
' entry by its number, and fills a report table for printing. Button1_Click writes one header row
' to dischargesummaryeye and one row per grid row to dischargesummarydetailseye. It then calls
' printoptionset, which rebuilds reporta from the current form fields and grid before showing
' printshow. Loading reads the same two tables back into the fields and grid, so grid column
' positions must match the detail table's column order. All methods share the form's cmd, reader
' and cnt, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class dischargesummaryeye
    Inherits System.Windows.Forms.Form

    Public Sub printoptionset()


        Try
            ' Empties reporta first so the print form sees only this summary's rows, not rows left
            ' from an earlier print.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()


            ' Writes one reporta row per grid row, repeating the company, patient and summary
            ' fields on each. With an empty grid nothing is inserted, but printshow is still
            ' shown.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                ' The 42 values line up by position with the 42 columns listed in the insert
                ' below: 29 form and header values, 10 grid cells, then 3 follow-up fields.
                Dim values() As Object = {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblmobileno1.Text, homepage.lblregno.Text, lblpatient.Text,
                                          lbladdress.Text, lblmobile.Text, lblgender.Text, lblage.Text, lblagetype.Text, lblregno.Text, "UHID",
                                          lbladmittdate.Text, datetimepickerdischargedate.Text, lbldischargetime.Text, lbladmittime.Text, txtrighteye.Text, txtlefteye.Text, RichTextBox1treatmentgiven.Text, txttypeofsurgery.Text, RichTextBox1eyenotes.Text, DateTimePicker1.Text, RichTextBox2dischargenotes.Text, txtvisualability.Text, txtpinhold.Text, txtpostoperative.Text,
                                          DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value, DataGridView1.Rows(i).Cells(6).Value, DataGridView1.Rows(i).Cells(7).Value, DataGridView1.Rows(i).Cells(8).Value, DataGridView1.Rows(i).Cells(9).Value, txtfollowup.Text, txtfirstreview.Text, txtsecondreveiw.Text}

                ' OleDb binds "?" placeholders by order, not by name, so the order of values
                ' decides which column each lands in.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43) values(" & String.Join(",", Enumerable.Repeat("?", values.Length)) & ")", cnt)
                For Each value As Object In values
                    ' Concatenating with "" sends every value as text and turns a Nothing cell,
                    ' such as one in an empty grid row, into an empty string.
                    cmd.Parameters.AddWithValue("?", "" & value)
                Next

                cmd.ExecuteNonQuery()
            Next
            ' Tells printshow which report to lay out from reporta.
            printshow.Label1printshow.Text = "dischargesummaryeye"

            Me.AddOwnedForm(printshow)
            printshow.Show()

        Catch ex As Exception
            ' Errors are caught here, so a failed print does not stop Button1_Click from clearing
            ' the form afterwards.
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cmbregno.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try

                ' Computes the next entry number. On an empty table max() is NULL, so numbering
                ' starts at 1; if the highest entry is 7, the new one is 8.
                cmd = New OleDbCommand("select max(entryno)+1 from dischargesummaryeye", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    If IsDBNull(reader(0)) Then
                        cmbentryno.Text = 1

                    Else
                        cmbentryno.Text = reader(0)
                    End If

                End While
                reader.Close()

                ' The 17 values fill every column of dischargesummaryeye by position, because the
                ' insert names no columns.
                Dim summaryvalues() As Object = {cmbentryno.Text, DateTimePicker2entrydate.Text, cmbregno.Text, txtregmaxbillno.Text, txtrighteye.Text, txtlefteye.Text, RichTextBox1treatmentgiven.Text, txttypeofsurgery.Text, DateTimePicker1.Text, RichTextBox1eyenotes.Text, RichTextBox2dischargenotes.Text, txtvisualability.Text, txtpinhold.Text, txtpostoperative.Text, txtfollowup.Text, txtfirstreview.Text, txtsecondreveiw.Text}
                cmd = New OleDbCommand("insert into dischargesummaryeye values(" & String.Join(",", Enumerable.Repeat("?", summaryvalues.Length)) & ")", cnt)
                For Each value As Object In summaryvalues
                    cmd.Parameters.AddWithValue("?", "" & value)
                Next

                cmd.ExecuteNonQuery()


                ' Each detail row carries the entry number, date, regno and bill number ahead of
                ' its 13 grid cells. Loading relies on this, reading the cells back from columns 4
                ' to 16.
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    Dim values() As Object = {cmbentryno.Text, DateTimePicker1.Text, cmbregno.Text, txtregmaxbillno.Text, DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value, DataGridView1.Rows(i).Cells(6).Value, DataGridView1.Rows(i).Cells(7).Value, DataGridView1.Rows(i).Cells(8).Value, DataGridView1.Rows(i).Cells(9).Value, DataGridView1.Rows(i).Cells(10).Value, DataGridView1.Rows(i).Cells(11).Value, DataGridView1.Rows(i).Cells(12).Value}
                    cmd = New OleDbCommand("insert into dischargesummarydetailseye values(" & String.Join(",", Enumerable.Repeat("?", values.Length)) & ")", cnt)
                    For Each value As Object In values
                        cmd.Parameters.AddWithValue("?", "" & value)
                    Next

                    cmd.ExecuteNonQuery()

                Next


                ' Must run before the fields and grid are reset below, because it reads them to
                ' build the report.
                printoptionset()


                txtrighteye.Text = "-"
                txtlefteye.Text = "-"
                txttypeofsurgery.Text = "-"
                RichTextBox1eyenotes.Text = "-"
                RichTextBox1treatmentgiven.Text = "-"
                RichTextBox2dischargenotes.Text = "-"
                txtvisualability.Text = "-"
                txtpinhold.Text = "-"
                txtpostoperative.Text = "-"

                txtfollowup.Text = "-"
                txtfirstreview.Text = "-"
                txtsecondreveiw.Text = "-"

                DataGridView1.Rows.Clear()
                ' Shows the number after the one just saved, for example 9 after saving entry 8.
                cmbentryno.Text = Val(cmbentryno.Text) + 1
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2entrydate.ValueChanged

    End Sub

    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Try
            ' Hides Button1 and shows Button2 and Button3 while an existing entry is on screen.
            Button1.Hide()
            Button2.Show()
            Button3.Show()
            ' Resets every field to "-" first, so an entry number with no saved row leaves
            ' placeholders instead of the previous entry's data.
            txtrighteye.Text = "-"
            txtlefteye.Text = "-"
            txttypeofsurgery.Text = "-"
            RichTextBox1eyenotes.Text = "-"
            RichTextBox1treatmentgiven.Text = "-"
            RichTextBox2dischargenotes.Text = "-"
            txtvisualability.Text = "-"
            txtpinhold.Text = "-"
            txtpostoperative.Text = "-"

            txtfollowup.Text = "-"
            txtfirstreview.Text = "-"
            txtsecondreveiw.Text = "-"

            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select entrydate,regno,regbillno,rightteye,leftteye,operationnotes,typeofsurgery,dateofsurgery,eyenotes,dischargenotes,visiulability,pinhold,postoperativesys,followup,firstreview,secondreview from dischargesummaryeye where entryno=" & Val(cmbentryno.Text) & "", cnt)

            reader = cmd.ExecuteReader
            ' Entry numbers are one per summary, so at most one row is expected. If there were
            ' more, the last row read would win.
            While reader.Read
                ' The stored entry date fills both the discharge date and the entry date pickers.
                datetimepickerdischargedate.Text = reader(0)
                DateTimePicker2entrydate.Text = reader(0)

                lblregno.Text = reader(1)
                cmbregno.Text = reader(1)
                txtregmaxbillno.Text = reader(2)
                lblrighteye.Text = reader(3)
                lbllefteye.Text = reader(4)
                txtrighteye.Text = reader(3)
                txtlefteye.Text = reader(4)
                RichTextBox1treatmentgiven.Text = reader(5)
                txttypeofsurgery.Text = reader(6)
                DateTimePicker1.Text = reader(7)
                RichTextBox1eyenotes.Text = reader(8)
                RichTextBox2dischargenotes.Text = reader(9)
                txtvisualability.Text = reader(10)

                txtpinhold.Text = reader(11)
                txtpostoperative.Text = reader(12)

                txtfollowup.Text = reader(13)
                txtfirstreview.Text = reader(14)
                txtsecondreveiw.Text = reader(15)
            End While
            reader.Close()

            ' Patient details are loaded only when CheckBox3 is ticked.
            If CheckBox3.Checked = True Then
                patientinfoshow()

            End If

            cmd = New OleDbCommand("select * from dischargesummarydetailseye where entryno=" & Val(cmbentryno.Text) & "", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                ' Skips the four leading key columns and adds cells 0 to 12 in stored order.
                DataGridView1.Rows.Add(reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16))
            End While
            reader.Close()

        Catch ex As Exception
            ' Closes a reader left open by a failed read, so the shared reader does not block the
            ' next command on this connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' CheckBox3 and CheckBox2 are kept from both being checked. While CheckBox3 is on, lookup
        ' is by entry number, so the registration box is disabled and focus moves to the entry
        ' number.
        If CheckBox3.Checked = True Then
            CheckBox2.Checked = False
            cmbregno.Enabled = False
            cmbentryno.Select()
        Else

            cmbentryno.Enabled = True
        End If
    End Sub
End Class
