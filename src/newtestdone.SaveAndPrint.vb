' Saves an edited lab test report and prints it from a form that holds a results grid, a
' special-report grid and patient fields. Button3_Click runs the whole flow in order: it prunes
' empty result rows, prints, updates each result row and the report header, then rewrites the
' special-report rows in one transaction. After that it logs the action in userwork and moves the
' registration id. Every SQL statement uses OleDb positional "?" markers, so values bind in the
' order they are added and the parameter names are ignored. Clicking the test-name box only
' changes the colours of the two selector boxes.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports Microsoft.Office.Interop
Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    Dim regno As String
    ''' <summary>
    ''' Its text is stored as reporttime in the newtestdonereport update.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Sets the format name to testreportmulti whenever it holds anything else.
        If ComboBox4.Text <> "testreportmulti" Then
            ComboBox4.Text = "testreportmulti"
        End If
        If ComboBox4.Text = "0" Or ComboBox4.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            ComboBox4.Select()
        Else  '# end1.....
            Dim varI As Integer
            Try  '1
' The cleanup loop comes back to this label after every change, so the scan restarts at row 0 over
' the changed row set.
Ehre:

                ' The For bound is read only once, so after a removal the loop cannot go on with
                ' shifted indices. Jumping back to Ehre rescans instead. For example, with rows [A
                ' (null result), B, C], A is removed and the scan restarts over [B, C].
                For varI = 0 To MaskedTextimetime.Rows.Count - 1
                    If IsDBNull(MaskedTextimetime.Rows(varI).Cells(2).Value) Then
                        MaskedTextimetime.Rows.RemoveAt(varI)
                        GoTo Ehre
                    ElseIf MaskedTextimetime.Rows(varI).Cells(2).Value = "0" And MaskedTextimetime.Rows(varI).Cells(13).Value = 0 Then
                        MaskedTextimetime.Rows.RemoveAt(varI)
                        GoTo Ehre

                    ElseIf IsDBNull(MaskedTextimetime.Rows(varI).Cells(1).Value) Then
                        ' A null normal value becomes 0 and the scan restarts, so the row is
                        ' checked again with its filled value.
                        MaskedTextimetime.Rows(varI).Cells(1).Value = 0
                        GoTo Ehre

                    End If
                Next

            Catch ex As Exception
                ' A failure here only shows a message, and printing and saving still go ahead with
                ' whatever rows remain.
                MsgBox(ex.Message)
            End Try
            Dim i As Integer
            Try '2
                ' The print form gets the test registration number before either print routine
                ' runs.
                printshow.lblentryno.Text = cmbtestregnumber.Text
                ' With no result rows left after pruning, the special print is used instead of the
                ' normal report print.
                If MaskedTextimetime.Rows.Count > 0 Then
                    testreportprint()
                Else
                    printspecial()
                End If
                testparametersetup()
                'new test
                Try  '1111
                    For i = 0 To MaskedTextimetime.Rows.Count - 1
                        ' One update runs per grid row. The row is found by ascno (column 9), the
                        ' test registration number and the parameter name (column 0), and
                        ' parameter2print is always written as 0. The 13 SET values come first,
                        ' then the 3 WHERE values, all in marker order.
                        connection.cmd = New OleDbCommand("update newtestdonedetail set parameter=?,normalvalue=?,result=?,testdonreg=?,testidno=?,regno=?,uppervalue=?,lowervalue=?,unitname=?,ascno=?,parameter2print='" & 0 & "',remarks1=?,patientname=? where ascno=? and testdonreg=? and parameter=?", Cnt)
                        cmd.Parameters.AddWithValue("@parameter", Convert.ToString(MaskedTextimetime.Rows(i).Cells(0).Value))
                        cmd.Parameters.AddWithValue("@normalvalue", Convert.ToString(MaskedTextimetime.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@result", Convert.ToString(MaskedTextimetime.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("@testdonreg", cmbtestregnumber.Text)
                        cmd.Parameters.AddWithValue("@testidno", Convert.ToString(MaskedTextimetime.Rows(i).Cells(4).Value))
                        cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                        cmd.Parameters.AddWithValue("@uppervalue", Convert.ToString(MaskedTextimetime.Rows(i).Cells(6).Value))
                        cmd.Parameters.AddWithValue("@lowervalue", Convert.ToString(MaskedTextimetime.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("@unitname", Convert.ToString(MaskedTextimetime.Rows(i).Cells(8).Value))
                        cmd.Parameters.AddWithValue("@ascno", Convert.ToString(MaskedTextimetime.Rows(i).Cells(9).Value))
                        cmd.Parameters.AddWithValue("@remarks1", Convert.ToString(MaskedTextimetime.Rows(i).Cells(11).Value))
                        cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                        ' This value and the next two fill the WHERE markers, so they repeat
                        ' column 9, the registration number and column 0.
                        cmd.Parameters.AddWithValue("@whereascno", Convert.ToString(MaskedTextimetime.Rows(i).Cells(9).Value))
                        cmd.Parameters.AddWithValue("@wheretestdonreg", cmbtestregnumber.Text)
                        cmd.Parameters.AddWithValue("@whereparameter", Convert.ToString(MaskedTextimetime.Rows(i).Cells(0).Value))
                        cmd.ExecuteNonQuery()
                    Next
                    ' Updates the report header keyed by reportregno, which is also the value
                    ' written back into reportregno and idno. The remarks column is set to a fixed
                    ' literal.
                    connection.cmd = New OleDbCommand("update newtestdonereport set reportregno=?,customerid=?,datereport=?,reporttime=?,doctorname=?,remarks='not defult remarks save',patientname=?,address1=?,age=?,sex=?,testname=?,idno=?,nameof=? where reportregno=?", Cnt)
                    cmd.Parameters.AddWithValue("@reportregno", cmbtestregnumber.Text)
                    cmd.Parameters.AddWithValue("@customerid", cmbregno.Text)
                    cmd.Parameters.AddWithValue("@datereport", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("@reporttime", Label3.Text)
                    cmd.Parameters.AddWithValue("@doctorname", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                    cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("@age", txtage.Text)
                    cmd.Parameters.AddWithValue("@sex", ComboBox1.Text)
                    cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
                    cmd.Parameters.AddWithValue("@idno", cmbtestregnumber.Text)
                    cmd.Parameters.AddWithValue("@nameof", txtmanualregno.Text)
                    cmd.Parameters.AddWithValue("@wherereportregno", cmbtestregnumber.Text)
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Any failure in the result or header updates shows a message and stops here.
                    ' The special rows, the userwork log and the registration change are then not
                    ' run.
                    Exit Sub
                End Try
                'end testall entry

                Dim spltr As OleDbTransaction = Cnt.BeginTransaction()
                Try
                ' The special rows for this entry are deleted first and then reinserted from
                ' DataGridView1 in the same transaction. A failure midway therefore leaves the old
                ' rows in place.
                connection.cmd = New OleDbCommand("delete from testnameparameterspl where entryno=?", Cnt, spltr)
                cmd.Parameters.AddWithValue("@entryno", cmbtestregnumber.Text)
                cmd.ExecuteNonQuery()

                If DataGridView1.Rows.Count > 0 Then
                    For i = 0 To DataGridView1.Rows.Count - 1
                        ' Each insert fills 19 columns. The 16th is the 1-based row position built
                        ' into the SQL text, so row 0 is stored as 1. There are 15 markers before
                        ' it and 3 after, matching the 18 values added below.
                        connection.cmd = New OleDbCommand("insert into testnameparameterspl values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & i + 1 & ",?,?,?)", Cnt, spltr)
                        cmd.Parameters.AddWithValue("@c0", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                        cmd.Parameters.AddWithValue("@c1", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@c2", Convert.ToString(DataGridView1.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("@c3", Convert.ToString(DataGridView1.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("@c4", Convert.ToString(DataGridView1.Rows(i).Cells(4).Value))
                        cmd.Parameters.AddWithValue("@c5", Convert.ToString(DataGridView1.Rows(i).Cells(5).Value))
                        cmd.Parameters.AddWithValue("@c6", Convert.ToString(DataGridView1.Rows(i).Cells(6).Value))
                        cmd.Parameters.AddWithValue("@c7", Convert.ToString(DataGridView1.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("@c8", Convert.ToString(DataGridView1.Rows(i).Cells(8).Value))
                        cmd.Parameters.AddWithValue("@c9", Convert.ToString(DataGridView1.Rows(i).Cells(9).Value))
                        cmd.Parameters.AddWithValue("@c10", Convert.ToString(DataGridView1.Rows(i).Cells(10).Value))
                        cmd.Parameters.AddWithValue("@c11", Convert.ToString(DataGridView1.Rows(i).Cells(11).Value))
                        ' The next four values are the same for every row and come from labels and
                        ' text boxes outside the grid.
                        cmd.Parameters.AddWithValue("@label14", Label14.Text)
                        cmd.Parameters.AddWithValue("@label15", Label15L.Text)
                        cmd.Parameters.AddWithValue("@splreport", txttestsplreport.Text)
                        cmd.Parameters.AddWithValue("@textbox1", TextBox1.Text)
                        cmd.Parameters.AddWithValue("@entryno", cmbtestregnumber.Text)
                        cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                        cmd.ExecuteNonQuery()
                    Next
                End If
                spltr.Commit()
                Catch
                    ' Rolls back the delete and all inserts, then rethrows to the outer handler,
                    ' which shows the message. The log and registration steps are skipped.
                    spltr.Rollback()
                    Throw
                End Try
                ' Writes an audit row with fixed 'Test Report' and 'UPDATE' values and a literal 0
                ' in the seventh column. The work date is formatted as dd/MM/yyyy.
                connection.cmd = New OleDbCommand("insert into userwork values('Test Report','UPDATE',?,?,?,?," & 0 & ",?,?,? )", Cnt)
                cmd.Parameters.AddWithValue("@entryno", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("@entrydate", datetimepicker1estbooking.Text)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@patientname", txtname.Text)
                cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@worktime", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@workdate", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()

                'update regisrtration
                connection.cmd = New OleDbCommand("update registration set regid=? where regid=?", Cnt)
                ' Changes the registration id from the value held in Label4 to the one now in
                ' cmbregno. When both are the same, the row is written back unchanged.
                cmd.Parameters.AddWithValue("@regid", cmbregno.Text)
                cmd.Parameters.AddWithValue("@oldregid", Label4.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception  '2
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1testlist_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub

    ''' <summary>
    ''' Highlights the test-name box and resets the parameter box to white, which marks the test
    ''' name as the active selector.
    ''' </summary>
    Private Sub cmbtestname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.Click
        cmbparametername.BackColor = Color.White
        cmbtestname.BackColor = Color.GreenYellow

    End Sub

End Class
