Imports System.Data.OleDb
Partial Class testreportformquick

    Sub testload()
        If testreportfindingsingle.chkupdate.Checked = False Then
            Try
                testreportfindingsingle.DataGridView1result.Rows.Clear()
                If testreportfindingsingle.txtgender.Text = "Male" Or testreportfindingsingle.txtgender.Text = "MALE" Then

                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()

                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(6), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(7), reader(8), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()

                End If
                If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()

                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(9), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(10), reader(11), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()

                End If

                If testreportfindingsingle.txtgender.Text = "Child Male" Then
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(12), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(13), reader(14), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")
                    End While
                    reader.Close()

                End If

                If testreportfindingsingle.txtgender.Text = "Child Female" Then
                    cmd = New OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows.Add(reader(3), reader(15), reader(5), testreportfindingsingle.txtentryno.Text, testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value, testreportfindingsingle.txtregno.Text, reader(16), reader(17), reader(4), reader(1), reader(2), "@", " ", " ", " ", reader(19), "testprint")

                    End While
                    reader.Close()

                End If

                For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count() - 1 Step +1
                    cmd = New OleDbCommand("select printfomatename from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("@groupname", Label23.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        testreportfindingsingle.DataGridView1result.Rows(i).Cells(16).Value = (reader(0))
                    End While
                    reader.Close()
                Next

                cmd = New OleDbCommand("select titlename from testgroupname where groupname=? ", cnt)
                cmd.Parameters.AddWithValue("@groupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    testreportfindingsingle.txtgroupname.Text = reader(0)
                End While
                reader.Close()
                testreportfindingsingle.ComboBox1.Items.Clear()
                cmd = New OleDbCommand("select distinct testname from testnameerp where testgroupname=?  order by testname asc", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", "" & testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    testreportfindingsingle.ComboBox1.Items.Add(reader(0))
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count() - 1 Step +1
                If testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                    testreportfindingsingle.DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Wheat
                End If

                If testreportfindingsingle.DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                    testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                End If
            Next

        End If

    End Sub

    Sub shownesttest()
        Try
            GroupBox1.Hide()
            GroupBox2.Hide()
            GroupBox3.Hide()
            GroupBox4.Hide()
            GroupBox5.Hide()
            GroupBox6.Hide()
            GroupBox7.Hide()
            GroupBox8.Hide()
            GroupBox99.Hide()
            GroupBox1010.Hide()
            GroupBox1111.Hide()
            GroupBox12.Hide()
            GroupBox1313.Hide()
            GroupBox1414.Hide()
            GroupBox1515.Hide()
            GroupBox1616.Hide()
            GroupBox17.Hide()
            GroupBox18.Hide()
            GroupBox19.Hide()
            GroupBox20.Hide()
            GroupBox21.Hide()
            GroupBox22.Hide()
            GroupBox23.Hide()
            GroupBox24.Hide()
            GroupBox25.Hide()
            GroupBox26.Hide()
            GroupBox27.Hide()
            GroupBox28.Hide()
            GroupBox29.Hide()
            GroupBox30.Hide()
            GroupBox31.Hide()
            GroupBox32.Hide()
            GroupBox33.Hide()
            GroupBox34.Hide()
            GroupBox35.Hide()
            GroupBox36.Hide()
            GroupBox37.Hide()
            GroupBox38.Hide()
            GroupBox39.Hide()
            GroupBox40.Hide()
            GroupBox41.Hide()
            GroupBox42.Hide()
            GroupBox43.Hide()
            GroupBox44.Hide()
            GroupBox45.Hide()
            GroupBox46.Hide()
            GroupBox47.Hide()
            GroupBox48.Hide()
            Label3.Text = testreportfindingsingle.DataGridView1selecttest.RowCount
            If testreportfindingsingle.txtgender.Text = "Female" Or testreportfindingsingle.txtgender.Text = "FEMALE" Then
                datashow1fe()
                datashow2fe()
                datashow3fe()
                datashow4fe()
                datashow5fe()
                datashow6fe()
                datashow7fe()
                datashow8fe()
                datashow9fe()
                datashow10fe()
                datashow11fe()
                datashow12fe()
                datashow13fe()
                datashow14fe()
                datashow15fe()
                datashow16fe()
                datashow17fe()
                datashow18fe()
                datashow19fe()
                datashow20fe()
                datashow21fe()
                datashow22fe()
                datashow23fe()
                datashow24fe()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow34()
                datashow35()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            Else
                datashow1()
                datashow2()
                datashow3()
                datashow4()
                datashow5()
                datashow6()
                datashow7()
                datashow8()
                datashow9()
                datashow10()
                datashow11()
                datashow12()
                datashow13()
                datashow14()
                datashow15()
                datashow16()
                datashow17()
                datashow18()
                datashow19()
                datashow20()
                datashow21()
                datashow22()
                datashow23()
                datashow24()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow34()
                datashow35()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            End If
            If Label23.Text = "HAEMOGRAM (CBC)" Then
                cmbrst9.Text = 100
                cmbrst13.Text = 100
                cmbrst14.Text = 100
                cmbrst15.Text = 100
                cmbrst9.BackColor = Color.Aqua
                cmbrst13.BackColor = Color.Aqua
                cmbrst14.BackColor = Color.Aqua
                cmbrst15.BackColor = Color.Aqua
            End If
            If Label23.Text = "HB TC DC" Then
                cmbrst8.BackColor = Color.Aqua
            End If
            If Label23.Text = "ESR" Then
                cmbrst4.BackColor = Color.Aqua
            End If
            If Label23.Text = "KFTfull" Then
                cmbrst3.BackColor = Color.Aqua
                cmbrst4.BackColor = Color.Aqua
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
