Imports System.Data.OleDb
Partial Class pathotestreporterp

    Sub testreportprint()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For k1 = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(k1).Cells(8).Value = "0" Then
                DataGridView1.Rows(k1).Cells(8).Value = " "
            End If
            If DataGridView1.Rows(k1).Cells(8).Value = "0" Then
                DataGridView1.Rows(k1).Cells(8).Value = " "
            End If
        Next k1
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            add1 = reader.Item(1)
            add2 = reader.Item(2)
            email = reader.Item(7)
            website = reader.Item(8)
            regno = reader.Item(9)
            mobile1 = reader.Item(10)
        End While
        reader.Close()
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                rm1 = reader.Item(0)
                rm2 = reader.Item(1)
                rm3 = reader.Item(2)
                rm4 = reader.Item(3)
                rm5 = reader.Item(4)
                rm6 = reader.Item(5)
                rm7 = reader.Item(6)
                rm8 = reader.Item(7)
                rm9 = reader.Item(8)
                rm10 = reader.Item(9)
            End While
            reader.Close()
        End If
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Rows.Add()
        End If
        For k = 0 To DataGridView1.Rows.Count - 1 Step +1
            cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                methodprint = reader.Item(0)
            End While
            reader.Close()
            DataGridView1.Rows(k).Cells(10).Value = DataGridView1.Rows(k).Cells(0).Value
            If DataGridView1.Rows(k).Cells(1).Value = "0" And DataGridView1.Rows(k).Cells(8).Value = "0000" Then
                DataGridView1.Rows(k).Cells(10).Value = "<b>" & DataGridView1.Rows(k).Cells(0).Value & "</b>"
            End If
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", "" & add1)
            cmd.Parameters.AddWithValue("?", "" & add2)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtreportdate.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtpatientname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text & " " & txtyearday.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txtgroupname.Text)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(10).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(11).Value)
            cmd.Parameters.AddWithValue("?", "" & email)
            cmd.Parameters.AddWithValue("?", "" & website)
            cmd.Parameters.AddWithValue("?", "" & regno)
            cmd.Parameters.AddWithValue("?", "" & mobile1)
            cmd.Parameters.AddWithValue("?", "" & parameter1)
            cmd.Parameters.AddWithValue("?", "" & parameter2)
            cmd.Parameters.AddWithValue("?", "" & splreport)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(14).Value)
            cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(k).Cells(9).Value, DBNull.Value))
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & methodprint)
            cmd.Parameters.AddWithValue("?", "" & rm1)
            cmd.Parameters.AddWithValue("?", "" & rm2)
            cmd.Parameters.AddWithValue("?", "" & rm3)
            cmd.Parameters.AddWithValue("?", "" & rm4)
            cmd.Parameters.AddWithValue("?", "" & rm5)
            cmd.Parameters.AddWithValue("?", "" & rm6)
            cmd.Parameters.AddWithValue("?", "" & rm7)
            cmd.Parameters.AddWithValue("?", "" & rm8)
            cmd.Parameters.AddWithValue("?", "" & rm9)
            cmd.Parameters.AddWithValue("?", "" & rm10)
            cmd.ExecuteNonQuery()
        Next k
        printshow.txtmobno.Text = txtpateintmob.Text
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

End Class
