Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class ipdservice
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If CheckBox9.Checked = True Then
            Try
                cmbservicename.Items.Clear()
                cmd = New OleDbCommand("select distinct diagnosticname from diagnosticname where diagnosticgroup=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDbCommand("select * from testname where testgroup=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader(1))
                End While
                reader.Close()

                cmd = New OleDbCommand("select * from roomname where roomremarks=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader(1))
                End While
                reader.Close()

                cmd = New OleDbCommand("select productname from productname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader(0))
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1ipd_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1ipd.CursorChanged

    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ipd.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1ipd.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Dim billdate As Date = DateTimePicker1.Value
                If chkcureentdate.Checked = True Then
                    datetimepickerservicedt.Text = homepage.DATETIMEPIKER1today.Text
                Else
                    DateTimePicker1.Text = DataGridView1ipd.CurrentRow.Cells(7).Value
                End If

                cmd = New OleDbCommand("delete from ipdservice where servicedate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and regnoipd=" & DataGridView1ipd.CurrentRow.Cells(9).Value & " and regbillno=" & txtregmaxbillno.Text & " and servicename=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(0).Value))
                cmd.ExecuteNonQuery()
                DateTimePicker1.Value = billdate

                Dim p As Integer
                For p = 0 To DataGridView1ipd.Rows.Count - 1
                    If p = DataGridView1ipd.CurrentRow.Index Then txtamounttotal.Text = Val(txtamounttotal.Text) - DataGridView1ipd.Rows(p).Cells(4).Value
                Next
                cmbservicename.Text = DataGridView1ipd.CurrentRow.Cells(0).Value
                cmbdoctorcons.Text = DataGridView1ipd.CurrentRow.Cells(1).Value
                txtcharge.Text = DataGridView1ipd.CurrentRow.Cells(2).Value
                txtqty.Text = DataGridView1ipd.CurrentRow.Cells(3).Value
                txtamount.Text = DataGridView1ipd.CurrentRow.Cells(4).Value
                datetimepickerservicedt.Text = DataGridView1ipd.CurrentRow.Cells(7).Value
                txtrecamt.Text = DataGridView1ipd.CurrentRow.Cells(10).Value
                txttotaltaxamt.Text = Val(txttotaltaxamt.Text) - Val(DataGridView1ipd.CurrentRow.Cells(14).Value)

                DataGridView1ipd.Rows.Remove(DataGridView1ipd.CurrentRow)
            End If
        End If
        If e.KeyCode = Keys.Down Then
            txtservicegroup.Text = DataGridView1ipd.CurrentRow.Cells(11).Value
        End If
        If e.KeyCode = Keys.Up Then
            txtservicegroup.Text = DataGridView1ipd.CurrentRow.Cells(11).Value
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If cmbformatname.Text = "ipdservice_date_group" Then

        Else
            Call ipdserviceedit()
        End If

        cmd = New OleDbCommand("update ipdservice set ayushmanopdno=? where regnoipd=" & txtregno.Text & " and regbillno=" & txtregmaxbillno.Text & "", cnt)
        cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        Dim i As Integer
        For i = 0 To DataGridView1ipd.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'',0,0,0,0,0,0,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txtadmitdate.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtipdno.Text)
            cmd.Parameters.AddWithValue("?", txtdoctorconsult.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", txtroomname.Text)
            cmd.Parameters.AddWithValue("?", txtparentname.Text)
            cmd.Parameters.AddWithValue("?", txtpayment.Text)
            cmd.Parameters.AddWithValue("?", txtcategory.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(7).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(4).Value))
            cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
            cmd.Parameters.AddWithValue("?", txtpay.Text)
            cmd.Parameters.AddWithValue("?", txtdues.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
            cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", Label31.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", Label9.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(i).Cells(11).Value))
            cmd.Parameters.AddWithValue("?", txttotaltaxamt.Text)
            cmd.Parameters.AddWithValue("?", lbladmittime.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(12).Value)
            cmd.ExecuteNonQuery()
        Next
        Dim dp As String = ""
        Dim dq As String = ""
        Dim dr As String = ""
        Dim ds As String = ""
        Dim dt As String = ""
        Dim du As String = ""
        Dim dv As String = ""

        Dim j As Integer
        For j = 0 To DataGridView4.Rows.Count - 1
            dp = dp & DataGridView4.Rows(j).Cells(0).Value & vbCrLf
            dq = dq & DataGridView4.Rows(j).Cells(1).Value & vbCrLf
            dr = dr & DataGridView4.Rows(j).Cells(2).Value & vbCrLf
            ds = ds & DataGridView4.Rows(j).Cells(3).Value & vbCrLf
            dt = dt & DataGridView4.Rows(j).Cells(4).Value & vbCrLf
            du = du & DataGridView4.Rows(j).Cells(5).Value & vbCrLf
            dv = dv & DataGridView4.Rows(j).Cells(6).Value & vbCrLf
        Next

        cmd = New OleDbCommand("update reporta set r25=?", cnt)
        cmd.Parameters.AddWithValue("?", dp)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r26=?", cnt)
        cmd.Parameters.AddWithValue("?", dq)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r27=?", cnt)
        cmd.Parameters.AddWithValue("?", dr)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r28=?", cnt)
        cmd.Parameters.AddWithValue("?", ds)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r29=?", cnt)
        cmd.Parameters.AddWithValue("?", dt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r30=?", cnt)
        cmd.Parameters.AddWithValue("?", du)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r40=?", cnt)
        cmd.Parameters.AddWithValue("?", dv)
        cmd.ExecuteNonQuery()

        AddOwnedForm(ipdserviceview)
        ipdserviceview.Show()

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            DataGridView3testwise.Show()
        Else
            DataGridView3testwise.Hide()
        End If
        DataGridView1ipd.Rows.Clear()
        cmd = New OleDbCommand("select * from ipdservice where regbillno=" & txtregmaxbillno.Text & " order by servicedate asc ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(9), reader(10), reader(13), reader(17), reader(19), reader(20), reader(21))
            ipdamt = ipdamt + reader(4)
            ipdreceamt = ipdreceamt + reader(13)
            txtipdno.Text = reader(6)
        End While
        reader.Close()

        Dim i As Integer
        For i = 0 To DataGridView1ipd.Rows.Count - 1
            DataGridView1ipd.Rows(i).Cells(12).Value = i + 1
        Next
        Dim l As Integer
        For l = 0 To DataGridView1ipd.Rows.Count - 1
            datetimepickerservicedt.Text = DataGridView1ipd.Rows(l).Cells(7).Value

            cmd = New OleDbCommand("update ipdservice set ascno=" & DataGridView1ipd.Rows(l).Cells(12).Value & " where servicename=? and servicedate between #" & datetimepickerservicedt.Value.ToString("MM-dd-yyyy") & "# and #" & datetimepickerservicedt.Value.ToString("MM-dd-yyyy") & "# and regbillno=" & txtregmaxbillno.Text & "", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(l).Cells(0).Value))
            cmd.ExecuteNonQuery()
        Next
        Call ipdserviceedit()
        MsgBox("<  Date Wise Update Success >")
    End Sub

    Private Sub txtrecamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button5.Select()
        End If
    End Sub

    Private Sub txtrecamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrecamt.TextChanged

    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadmitdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtadmitdate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtadmitdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadmitdate.TextChanged
    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub txtipdno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtipdno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtipdno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtipdno.TextChanged
    End Sub
    Private Sub txtdoctorconsult_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorconsult.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdoctorconsult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorconsult.TextChanged
    End Sub

    Private Sub txtperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtperson_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtperson.TextChanged
    End Sub

    Private Sub txtroomname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtroomname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged
    End Sub

    Private Sub txtbed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbed.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtbed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbed.TextChanged

    End Sub
    Private Sub txtparentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtparentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtparentname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtparentname.TextChanged

    End Sub

    Private Sub txtpayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpayment.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpayment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpayment.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            cmbrednoedit.Enabled = True
            cmbregno.Enabled = False
            cmbrednoedit.Select()
        Else
            cmbrednoedit.Enabled = False
            cmbregno.Enabled = True
            cmbregno.Select()
        End If

    End Sub

    Private Sub cmbrednoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call ipdserviceedit()
            cmbservicename.Select()
        End If
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        Call ipdserviceedit()
    End Sub


End Class
