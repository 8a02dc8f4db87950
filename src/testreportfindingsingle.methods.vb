Imports System.Data.OleDb
Partial Class testreportfindingsingle

    Public Sub multiprintreport()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                add1 = reader(1)
                add2 = reader(2)
                email = reader(7)
                website = reader(8)
                regno = reader(9)
                mobile1 = reader(10)
            End While
            reader.Close()
            Dim ds As New DataSet
            Dim sql As String = "select ageyeear from sampleentry where patientregno=?"
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("@patientregno", txtregno.Text)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "sampleentry")
            txtyearday.Text = ds.Tables(0).Rows(0).Item(0)
            For k As Integer = 0 To DataGridView2.Rows.Count - 1
                If chkremarksprintauto.Checked Then
                    cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroup", DataGridView2.Rows(k).Cells(3).Value & "")
                    rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = "" : rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        rm1 = reader(0)
                        rm2 = reader(1)
                        rm3 = reader(2)
                        rm4 = reader(3)
                        rm5 = reader(4)
                        rm6 = reader(5)
                        rm7 = reader(6)
                        rm8 = reader(7)
                        rm9 = reader(8)
                        rm10 = reader(9)
                    End While
                    reader.Close()
                End If
                If (DataGridView2.Rows(k).Cells(6).Value = True) Or (DataGridView2.Rows(k).Cells(6).Value = 1) Then
                    cmd = New OleDb.OleDbCommand("select parameter,normalvalue,result,unitname from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("@testdonreg", DataGridView2.Rows(k).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@testidno", DataGridView2.Rows(k).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@r1", txtpatient.Text)
                        cmd.Parameters.AddWithValue("@r2", txtage.Text & " " & txtyearday.Text)
                        cmd.Parameters.AddWithValue("@r3", txtgender.Text)
                        cmd.Parameters.AddWithValue("@r4", txtentryno.Text)
                        cmd.Parameters.AddWithValue("@r5", txtaddress.Text)
                        cmd.Parameters.AddWithValue("@r6", txtregno.Text)
                        cmd.Parameters.AddWithValue("@r7", txtreportdate.Text)
                        cmd.Parameters.AddWithValue("@r8", txtrefby.Text)
                        cmd.Parameters.AddWithValue("@r9", login.ComboBox1.Text)
                        cmd.Parameters.AddWithValue("@r10", add1 & "")
                        cmd.Parameters.AddWithValue("@r11", DataGridView2.Rows(k).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@r12", DataGridView2.Rows(k).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@r13", DataGridView2.Rows(k).Cells(5).Value & "")
                        cmd.Parameters.AddWithValue("@r14", reader(0) & "")
                        cmd.Parameters.AddWithValue("@r16", reader(1) & "")
                        cmd.Parameters.AddWithValue("@r17", reader(2) & "")
                        cmd.Parameters.AddWithValue("@r18", add2 & "")
                        cmd.Parameters.AddWithValue("@r19", email & "")
                        cmd.Parameters.AddWithValue("@r20", website & "")
                        cmd.Parameters.AddWithValue("@r21", regno & "")
                        cmd.Parameters.AddWithValue("@r22", mobile1 & "")
                        cmd.Parameters.AddWithValue("@r23", DataGridView2.Rows(k).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("@r24", reader(3) & "")
                        cmd.Parameters.AddWithValue("@r25", txtcollectiondate.Text)
                        cmd.Parameters.AddWithValue("@r26", lblusermake.Text)
                        cmd.Parameters.AddWithValue("@r45", rm1 & "")
                        cmd.Parameters.AddWithValue("@r46", rm2 & "")
                        cmd.Parameters.AddWithValue("@r47", rm3 & "")
                        cmd.Parameters.AddWithValue("@r48", rm4 & "")
                        cmd.Parameters.AddWithValue("@r49", rm5 & "")
                        cmd.Parameters.AddWithValue("@r50", rm6 & "")
                        cmd.Parameters.AddWithValue("@r51", rm7 & "")
                        cmd.Parameters.AddWithValue("@r52", rm8 & "")
                        cmd.Parameters.AddWithValue("@r53", rm9 & "")
                        cmd.Parameters.AddWithValue("@r54", rm10 & "")
                        cmd.ExecuteNonQuery()
                    End While
                    reader.Close()
                End If
            Next
            printshow.txtmobno.Text = txtpateintmob.Text
            printshow.txtreportname.Text = txtpatient.Text & " ,Age/Gender:" & txtage.Text & "/" & txtgender.Text & " ,Please Collect Report"
            If CheckBox3.Checked Then
                printshow.Label1printshow.Text = "testreportmulti2ndcopy"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            Else
                printshow.Label1printshow.Text = "testreportmulti"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the result entry for the test in the current row of DataGridView1selecttest: its
    ''' parameters load into DataGridView1result through ComboBox1 (by the patient's gender).
    ''' </summary>
    Sub findreportopen()
        If DataGridView1selecttest.CurrentRow Is Nothing Then Exit Sub
        txttestname.Text = "" & DataGridView1selecttest.CurrentRow.Cells(0).Value
        txttestidno.Text = "" & DataGridView1selecttest.CurrentRow.Cells(2).Value
        ComboBox1.Text = txttestname.Text
        ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
    End Sub

End Class
