Partial Public Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If txtname.Text = "" Then
            MsgBox("<-- please Enter Patient Name -->")
            txtname.Select()
        Else
            If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = DialogResult.Yes Then

                Try
                    cmd = New Data.OleDb.OleDbCommand("delete from drprescriptioneye where entryno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)

                    reader = cmd.ExecuteReader

                    cmd = New Data.OleDb.OleDbCommand("delete from opddetail where opdno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)

                    reader = cmd.ExecuteReader
                    cmd = New Data.OleDb.OleDbCommand("update `opd` set testserise=?,idnumber=?,testdate=?,doctorname=?,patienqueno=?,remarks='',nameofpaintent=?,add=?,city=?,state='',mob=?,nameofrelation=?,dateofbirth=?,age=?,sex=?,height=?,weight=?,mail='',paidfee=?,doctorremarks=?,clinicremarks=?,xrayeguccg=?,labteest=?,h1='',h2='',h3='',h4='',h5='',h6='',h7='',h8='',h9='old',h10=?,h11=?,h12=?,opdno=?,ayshmanno='',username=?,diagnosisentry=?,patientremarks=? where opdidno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CStr(0))
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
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
                    cmd.Parameters.AddWithValue("?", txtco.Text)
                    cmd.Parameters.AddWithValue("?", txtho.Text)
                    cmd.Parameters.AddWithValue("?", txtgh.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                    cmd.Parameters.AddWithValue("?", txtpg.Text)
                    cmd.Parameters.AddWithValue("?", txtvareleft.Text)
                    cmd.Parameters.AddWithValue("?", txtvaleright.Text)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    cmd.Parameters.AddWithValue("?", CStr(0))
                    cmd.Parameters.AddWithValue("?", CStr(0))
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)

                    cmd.ExecuteNonQuery()

                    For c1 As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
                        cmd = New Data.OleDb.OleDbCommand("insert into opddetail values(?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(c1).Cells(0).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(c1).Cells(1).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(c1).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(c1).Cells(3).Value & "")
                        cmd.Parameters.AddWithValue("?", txtregno.Text)
                        cmd.Parameters.AddWithValue("?", txtentryno.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.ExecuteNonQuery()
                    Next
                    For c2 As Integer = 0 To DataGridView10.Rows.Count - 1
                        cmd = New Data.OleDb.OleDbCommand("insert into drprescriptioneye values(?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", txtentryno.Text)
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(0).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(1).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(3).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(5).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(6).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(7).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView10.Rows(c2).Cells(8).Value & "")
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
            If DataGridView1diagnocis.Rows.Count = 0 Then
                DataGridView1diagnocis.Rows.Add(" ", " ", " ", " ")
            End If
            cmd = New Data.OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For cc As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
                cmd = New Data.OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57) values(?,?,?,?,?,?,?,?,?,'',?,?,?,?,?,?,?,?,?,?,'','',?,?,?,?,?,?,?,'',?,?,?,'','','','','',?,?,?,?,'','',?,?,'0','0','0','0','0','0','0','0','0')", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtco.Text)
                cmd.Parameters.AddWithValue("?", txtho.Text)
                cmd.Parameters.AddWithValue("?", txtgh.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(cc).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(cc).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(cc).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(cc).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", txtpg.Text)
                cmd.Parameters.AddWithValue("?", txtvareleft.Text)
                cmd.Parameters.AddWithValue("?", txtvaleright.Text)
                cmd.Parameters.AddWithValue("?", txtpg.Text)
                cmd.Parameters.AddWithValue("?", txtvareleft.Text)
                cmd.Parameters.AddWithValue("?", txtvaleright.Text)
                cmd.Parameters.AddWithValue("?", txtweight.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.ExecuteNonQuery()
            Next
            Dim prescription1 As String
            prescription1 = ""
            Dim prescription2 As String
            prescription2 = ""
            Dim prescription3 As String
            prescription3 = ""
            Dim prescription4 As String
            prescription4 = ""
            Dim prescription5 As String
            prescription5 = ""
            Dim prescription6 As String
            prescription6 = ""
            Dim prescription7 As String
            prescription7 = ""
            Dim prescription8 As String
            prescription8 = ""
            Dim prescription9 As String
            prescription9 = ""
            For c2 As Integer = 0 To DataGridView10.Rows.Count - 1
                prescription1 = prescription1 & DataGridView10.Rows(c2).Cells(0).Value & vbNewLine
                prescription2 = prescription2 & DataGridView10.Rows(c2).Cells(1).Value & vbNewLine
                prescription3 = prescription3 & DataGridView10.Rows(c2).Cells(2).Value & vbNewLine
                prescription4 = prescription4 & DataGridView10.Rows(c2).Cells(3).Value & vbNewLine
                prescription5 = prescription5 & DataGridView10.Rows(c2).Cells(4).Value & vbNewLine
                prescription6 = prescription6 & DataGridView10.Rows(c2).Cells(5).Value & vbNewLine
                prescription7 = prescription7 & DataGridView10.Rows(c2).Cells(6).Value & vbNewLine
                prescription8 = prescription8 & DataGridView10.Rows(c2).Cells(7).Value & vbNewLine
                prescription9 = prescription9 & DataGridView10.Rows(c2).Cells(8).Value & vbNewLine

            Next

            cmd = New Data.OleDb.OleDbCommand("update reporta set r49=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription1)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r50=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription2)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r51=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription3)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r52=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription4)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r53=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription5)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r54=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription6)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r55=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription7)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r56=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription8)
            cmd.ExecuteNonQuery()
            cmd = New Data.OleDb.OleDbCommand("UPDATE reporta SET r57=?", cnt)
            cmd.Parameters.AddWithValue("?", prescription9)
            cmd.ExecuteNonQuery()
            printshow.Label1printshow.Text = "OPDEYE"

            Me.AddOwnedForm(printshow)
            printshow.Show()

        End If
    End Sub

    Private Sub txttestname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestname.Click
        RadioButton2test.Checked = True
    End Sub

    Private Sub txttestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestname.KeyDown
        If e.KeyCode = Keys.Up Then
            DataGridView5.Select()
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView5.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            If DataGridView5.Rows.Count = 0 Then
                If RichTextBox1.Text = "" Then
                    RichTextBox1.Text = txttestname.Text
                Else
                    RichTextBox1.Text = RichTextBox1.Text & "," & txttestname.Text
                End If
            Else
                If RichTextBox1.Text = "" Then
                    RichTextBox1.Text = DataGridView5.CurrentRow.Cells(0).Value
                Else
                    RichTextBox1.Text = RichTextBox1.Text & "," & DataGridView5.CurrentRow.Cells(0).Value
                End If

            End If
            txttestname.Text = ""
            txttestname.Select()
            RichTextBox1.Select(RichTextBox1.Text.Length, 0)
        End If

    End Sub

    Private Sub txttestname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttestname.KeyPress
        GroupBox2.Show()
        DataGridView5.Show()
        RadioButton2test.Checked = True
        If RadioButton2test.Checked = True Then
            likeproduct = 1
            If likeproduct = 0 Then
                Dim ds As DataSet = New DataSet
                Dim Sql As String = "SELECT testname,testgroup,testid FROM testname where tesname=?"
                Dim da As New Data.OleDb.OleDbDataAdapter(Sql, tortanix.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txttestname.Text)
                Dim cb As New Data.OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "testnameentry")
                DataGridView5.DataSource = ds.Tables(0)
                DataGridView5.Columns(0).Width = 400
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
            Else
                Dim ds As DataSet = New DataSet
                Dim Sql As String = "SELECT `testname`,testgroup,testid FROM testname where `testname` like ?"
                Dim da As New Data.OleDb.OleDbDataAdapter(Sql, tortanix.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txttestname.Text & "%")
                Dim cb As New Data.OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "testnameentry")
                DataGridView5.DataSource = ds.Tables(0)
                DataGridView5.Columns(0).Width = 400
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
                If DataGridView5.Rows.Count > 0 Then
                    DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                End If

            End If
        End If


    End Sub

    Private Sub txttestname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestname.TextChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim FILE_NAME As String = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & "POS_DELETE.mdb"
            Dim SOURCE_NAME As String = Application.StartupPath & "\tortanix1.mdb"
            System.IO.File.Copy(SOURCE_NAME, Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "POS_DELETE.mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = DialogResult.Yes Then

            cmd = New Data.OleDb.OleDbCommand("delete from opd where opdidno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)

            reader = cmd.ExecuteReader
            cmd = New Data.OleDb.OleDbCommand("delete from opddetail where opdno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)

            reader = cmd.ExecuteReader
            cmd = New Data.OleDb.OleDbCommand("delete from drprescriptioneye where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)

            reader = cmd.ExecuteReader
            txtname.Text = ""
            txtaddress1.Text = ""
            txtmob1.Text = ""
            txtmob2.Text = ""
            txtage.Text = "0"
            txtage.Text = 0
            txtheight.Text = 0
            txtweight.Text = 0
            txtco.Text = ""
            txtho.Text = ""
            txtgh.Text = ""
            txtpg.Text = "R-      L-"
            txtvareleft.Text = ""
            txtvaleright.Text = ""
            txttestname.Text = ""
            RichTextBox1.Text = ""
            DataGridView1diagnocis.Rows.Clear()
        End If
    End Sub
End Class
