' Loads one day's registrations into the grid and fee totals of the Registrationwithdrprescribe
' form, then closes this form. Button2 clears that form's totals and grid, queries the
' registration table over cnt and sums each row's fees as it adds it. It then labels each row Paid
' or Unpaid. Button4 and Button6 only close the form.
Imports System.Data.OleDb
Partial Public Class registration
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            With Registrationwithdrprescribe
                .txtpaidfee.Text = Val(0)
                .txtcashfee.Text = 0
                .txtotherfee.Text = 0
                .txttotalreg.Text = 0
                .DataGridView1registrationrpt.Rows.Clear()
            End With

            ' OleDb binds "?" markers by position, so the two parameters must stay in from/to
            ' order; both get the same picked date, so only that day's rows come back, newest
            ' regid first.
            cmd = New OleDbCommand("select regdate,entrytime,regbillno,regid,patientno,namepatient,sex,mob1,address1,patienttype,[group],paidfee,cashreceive,otherreceive,othertype,manualregno from registration where regdate between ? and ? order by regid desc", cnt)
            cmd.Parameters.Add("@fromdate", OleDbType.Date).Value = DateTimePicker4regdefulttoday.Value.Date
            cmd.Parameters.Add("@todate", OleDbType.Date).Value = DateTimePicker4regdefulttoday.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read
                Dim dt = CDate(reader.Item(0))
                With Registrationwithdrprescribe
                    ' The third column joins the registration year, regbillno and regid, so bill
                    ' 15 with id 7 shows as yyyy/15/7. The first "-" fills the status column,
                    ' which the loop below overwrites.
                    .DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), dt.ToString("yyyy") + "/" & reader.Item(2) & "/" & reader.Item(3), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), "-", reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(2), "-", reader.Item(15))
                    .txtpaidfee.Text = Val(.txtpaidfee.Text) + (reader.Item(11))
                    .txtcashfee.Text = Val(.txtcashfee.Text) + (reader.Item(12))
                    .txtotherfee.Text = Val(.txtotherfee.Text) + (reader.Item(13))
                    ' This is reset on every row, so it ends at the number of rows added.
                    .txttotalreg.Text = .DataGridView1registrationrpt.Rows.Count
                End With
            End While
            reader.Close()
            For i = 0 To Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Count - 1
                ' Cell 11 holds paidfee; a zero fee marks the row Unpaid.
                If Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Item(i).Cells(11).Value = 0 Then
                    Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Item(i).Cells(12).Value = "Unpaid"

                Else
                    Registrationwithdrprescribe.DataGridView1registrationrpt.Rows.Item(i).Cells(12).Value = "Paid"
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This form closes whether or not the load failed.
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
