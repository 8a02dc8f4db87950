Imports System.Data.OleDb

Public Class newtestlistview
    Dim add1, add2, email, website, regno, mobile1 As String

    ''' <summary>
    ''' Print: the results of the ticked tests, as the caller left them in
    ''' newtestdonereportdetailprint, go into reporta with the caller's patient (Button1 is shown
    ''' by newtestdone, Button2 by patientwisetest) and testreportmultireportview shows them, as
    ''' testreportfindingsingle's print does.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        Dim patient As Object()
        If sender Is Button2 Then
            patient = {patientwisetest.txtname.Text, patientwisetest.txtage.Text, patientwisetest.cmbgender.Text, patientwisetest.cmbentryno.Text, patientwisetest.txtaddress1.Text, patientwisetest.cmbregno.Text, patientwisetest.datetimepicker1estbooking.Text, patientwisetest.cmbrefby.Text}
        Else
            patient = {newtestdone.txtname.Text, newtestdone.txtage.Text, newtestdone.ComboBox1.Text, newtestdone.cmbtestregnumber.Text, newtestdone.txtaddress1.Text, newtestdone.cmbregno.Text, newtestdone.datetimepicker1estbooking.Text, newtestdone.cmbrefby.Text}
        End If
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            cmd = New OleDbCommand("select address1,address2,emailid,website,regno,mobileno from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                add1 = reader(0) & ""
                add2 = reader(1) & ""
                email = reader(2) & ""
                website = reader(3) & ""
                regno = reader(4) & ""
                mobile1 = reader(5) & ""
            End While
            reader.Close()

            For k = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(k).Cells(6).Value = True Or DataGridView1.Rows(k).Cells(6).Value = 1 Then
                    cmd = New OleDbCommand("select parameter,normalvalue,result,unitname from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(k).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(k).Cells(2).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' r9 to r13: company and its first address line, the test's check name
                        ' twice and its group; r14, r16, r17 the result line; r23 the test id.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        For Each v In patient.Concat({login.ComboBox1.Text, add1, DataGridView1.Rows(k).Cells(4).Value & "", DataGridView1.Rows(k).Cells(4).Value & "", DataGridView1.Rows(k).Cells(5).Value & "", reader(0) & "", reader(1) & "", reader(2) & "", add2, email, website, regno, mobile1, DataGridView1.Rows(k).Cells(2).Value & "", reader(3) & ""})
                            cmd.Parameters.AddWithValue("?", v)
                        Next
                        cmd.ExecuteNonQuery()
                    End While
                    reader.Close()
                End If
            Next
            testreportmultireportview.Label1.Text = "testreportmulti"
            testreportmultireportview.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
