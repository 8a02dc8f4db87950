Imports System.Data.OleDb
Partial Public Class dischargesummary

    Sub dischargesummaryprint()
        summaryreportprint("dischargesummary")
    End Sub

    Sub advanceprintsetup()
        summaryreportprint("dischargesummaryadvance")
    End Sub

    ''' <summary>
    ''' Fills reporta with the summary (one row per advice medicine, at least one row) and opens
    ''' printshow with the given report name.
    ''' </summary>
    Private Sub summaryreportprint(ByVal reportname As String)
        Try
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            Dim cols As New List(Of String)
            For c As Integer = 1 To 51
                If c <> 15 Then cols.Add("r" & c)
            Next
            For i As Integer = 0 To Math.Max(DataGridView1diagnocis.Rows.Count - 1, 0)
                Dim med(3) As Object
                If i < DataGridView1diagnocis.Rows.Count Then
                    For m As Integer = 0 To 3
                        med(m) = DataGridView1diagnocis.Rows(i).Cells(m + 1).Value
                    Next
                End If
                Dim values() As Object = {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblmobileno1.Text, homepage.lblregno.Text,
                                          txtname.Text, txtaddress.Text, txtpatientmob.Text, txtgender.Text, txtage.Text, txtparentname.Text, txtregno.Text, txtipdno.Text, txtadmitdate.Text, DateTimePicker1disch.Text, txtadmittime.Text, txtdischargetime.Text, cmbconsultant.Text,
                                          RichTextBoxdisgnosis.Text, RichTextBoxhistory.Text, RichTextBoxce.Text, RichTextBox1casetype.Text, RichTextBox1treatmentgiven.Text, RichTextBox2conditiondisc.Text, RichTextBox3furtheradvice.Text, RichTextBox1remarks.Text, RichTextBox1surgery.Text, RichTextBox1anesthesia.Text, RichTextBox1hospitalcourse.Text,
                                          TextBox2.Text, DateTimePicker2operation.Text, txtdischargestatus.Text, txtroomname.Text, txtbed.Text, med(0), med(1), med(2), med(3),
                                          Label28.Text, Label29.Text, Label15.Text, Label16.Text, Label17.Text, Label22.Text, Label30.Text, Label44.Text, Label45.Text, chkhospitalcourse.Text}
                cmd = New OleDbCommand("insert into reporta(" & String.Join(",", cols) & ") values(" & String.Join(",", Enumerable.Repeat("?", values.Length)) & ")", cnt)
                For Each value As Object In values
                    cmd.Parameters.AddWithValue("?", "" & value)
                Next
                cmd.ExecuteNonQuery()
            Next
            printshow.Label1printshow.Text = reportname
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
