' Loads one day's registrations into the grid and fee boxes on the Registrationwithdrprescribe
' form, then closes this form. Button2 runs the query for the date in
' DateTimePicker4regdefulttoday using the shared cmd, reader and cnt. It keeps running fee sums
' and a row count, then labels each row Paid or Unpaid. Button6 and Button4 only close the form.
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try

            ' Zero the totals so the running sums below start fresh, since each row adds to the
            ' box's current value read back with Val.
            Registrationwithdrprescribe.txtpaidfee.Text = CDbl(0)
            Registrationwithdrprescribe.txtcashfee.Text = CInt(0)
            Registrationwithdrprescribe.txtotherfee.Text = CInt(0)
            Registrationwithdrprescribe.txttotalreg.Text = CInt(0)

            Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of BETWEEN use the same picker date, so only that single day is read,
            ' newest regid first, written as an MM-dd-yyyy literal inside # delimiters.
            cmd = New OleDb.OleDbCommand("select regdate,entrytime,regbillno,regid,patientno,namepatient,sex,mob1,address1,patienttype,[group],paidfee,cashreceive,otherreceive,othertype,manualregno from registration where regdate between #" & DateTimePicker4regdefulttoday.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker4regdefulttoday.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
            reader = cmd.ExecuteReader
            Dim regdate As Date
            While reader.Read
                regdate = CDate(reader.Item(0))
                ' Grid column 2 joins year, bill number and regid, as yyyy/B/R. Column 12 gets a
                ' "-" placeholder that the loop below replaces. regbillno is repeated in column
                ' 16.
                Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), regdate.ToString("yyyy") & "/" & reader.Item(2) & "/" & reader.Item(3), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), "-", reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(2), "-", reader.Item(15))
                ' Running sums, for example paid fees of 100 then 50 leave 150.
                Registrationwithdrprescribe.txtpaidfee.Text = Val(Registrationwithdrprescribe.txtpaidfee.Text) + reader.Item(11)
                Registrationwithdrprescribe.txtcashfee.Text = Val(Registrationwithdrprescribe.txtcashfee.Text) + reader.Item(12)
                Registrationwithdrprescribe.txtotherfee.Text = Val(Registrationwithdrprescribe.txtotherfee.Text) + reader.Item(13)
                ' Rewritten on every row, so after the last row it equals the grid's row count.
                Registrationwithdrprescribe.txttotalreg.Text = CInt(Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Count)
            End While
            reader.Close()

            Dim i As Integer
            For i = 0 To Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Count - 1
                ' Cell 11 holds paidfee, so a zero fee gives Unpaid and any other value gives
                ' Paid.
                If Registrationwithdrprescribe.DataGridView1registrationrpt.Rows(i).Cells(11).Value = 0 Then
                    Registrationwithdrprescribe.DataGridView1registrationrpt.Rows(i).Cells(12).Value = "Unpaid"
                Else
                    Registrationwithdrprescribe.DataGridView1registrationrpt.Rows(i).Cells(12).Value = "Paid"
                End If
            Next
        Catch ex As Exception
            ' Closes a reader left open by the failure so the shared connection can run later
            ' commands.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Closes even after an error, because the results are shown on the other form.
        Me.Close()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
