' Loads an existing lab report into the form, builds a multi-test print job from it, and can
' delete it. With CheckBox1 on, choosing a report number reads the report header and result rows.
' It then lists every report for the same customer in DataGridView2selectedtest, matched to its
' test group and marked for printing. multiprintreport walks that grid and copies each marked
' test's result rows, with company, doctor and remarks details, into the reporta table before
' opening printshow. All queries reuse the cmd, reader and cnt variables.
Imports System.Data.OleDb
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents cmbyear As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Company and doctor details are class-level, so they persist between calls; if a lookup finds
    ''' no row, the value from the previous print run is kept.
    ''' </summary>
    Dim add1 As String
    Dim add2 As String
    Dim email As String
    Dim website As String
    Dim mobile1 As String
    Dim drqua As String
    Dim rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10 As String
    Sub multiprintreport()
        '''''''''''''''''''''''''multiprint
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i As Integer

        Try
            'company details

            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' If several companyinfo rows share the name, the last row read wins.
            Do While reader.Read = True
                add1 = reader(1) & ""
                add2 = reader(2) & ""
                email = reader(7) & ""
                website = reader(8) & ""
                regno = reader(9)
                mobile1 = reader(10) & ""
            Loop

            reader.Close()



            cmd = New OleDbCommand("select qualification from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("@doctorname", cmbrefby.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' When no doctor row matches cmbrefby, drqua keeps its earlier value instead of
                ' being cleared.
                drqua = reader(0)
            Loop


            reader.Close()


            For i = 0 To DataGridView2selectedtest.Rows.Count - 1
                ' rm1..rm10 are cleared for each test, so they stay empty when this box is
                ' unchecked or no remarks row matches.
                rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = "" : rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""
                If chkremarksprintauto.Checked = True Then

                    ' Remarks are looked up by the test group name held in column 3 of the
                    ' selected-test grid.
                    cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroup", DataGridView2selectedtest.Rows(i).Cells(3).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        rm1 = reader(0) & ""
                        rm2 = reader(1) & ""
                        rm3 = reader(2) & ""
                        rm4 = reader(3) & ""
                        rm5 = reader(4) & ""
                        rm6 = reader(5) & ""
                        rm7 = reader(6) & ""
                        rm8 = reader(7) & ""
                        rm9 = reader(8) & ""
                        rm10 = reader(9) & ""

                    Loop

                    reader.Close()


                End If

                ' Column 6 is the print mark, which the report-number handler sets to 1 when a
                ' test's group is found. Unmarked rows add nothing to reporta.
                If DataGridView2selectedtest.Rows(i).Cells(6).Value = True Or DataGridView2selectedtest.Rows(i).Cells(6).Value = 1 Then
                    ' Blanking cmbyear makes the age field stored in r2 read as the age followed
                    ' by two spaces.
                    cmbyear.Text = " "
                    cmd = New OleDbCommand("select parameter,normalvalue,result,unitname,arrowmark from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("@testdonreg", DataGridView2selectedtest.Rows(i).Cells(0).Value)
                    cmd.Parameters.AddWithValue("@testidno", DataGridView2selectedtest.Rows(i).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        ' The command is rebuilt for each result row because parameters are added
                        ' to it. The parameters are positional "?" markers, so the order of
                        ' reportvalues must match this column list exactly: 38 columns and 38
                        ' values. r15, r27 to r44 and r57 to r59 are not written.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        ' Column 4 (the title) goes into both r11 and r12, and r25 is always "0".
                        ' r60 gets the 1-based position of the test in the grid, so the rows of
                        ' the first test carry 1, the second test 2, and so on.
                        Dim reportvalues() As Object = {txtpatientname.Text, txtage.Text & " " & cmbyear.Text, cmbgender.Text, cmbsampleentryno.Text, txtnameoftest.Text, cmbregno.Text, DateTimePicker1.Text, cmbrefby.Text, login.ComboBox1.Text, add1 & "", DataGridView2selectedtest.Rows(i).Cells(4).Value & "", DataGridView2selectedtest.Rows(i).Cells(4).Value & "", DataGridView2selectedtest.Rows(i).Cells(5).Value & "", reader(0) & "", reader(1) & "", reader(2) & "", add2 & "", email & "", website & "", regno & "", mobile1 & "", DataGridView2selectedtest.Rows(i).Cells(2).Value & "", reader(3) & "", datetimepicker1estbooking.Text, "0", rm1 & "", rm2 & "", rm3 & "", rm4 & "", rm5 & "", rm6 & "", rm7 & "", rm8 & "", rm9 & "", rm10 & "", drqua & "", reader(4) & "", i + 1}
                        For Each reportvalue As Object In reportvalues
                            cmd.Parameters.AddWithValue("?", reportvalue)
                        Next
                        cmd.ExecuteNonQuery()
                    Loop

                    reader.Close()

                End If
            Next i

            printshow.txtmobno.Text = txtmobileno.Text

            printshow.txtreportname.Text = txtpatientname.Text & " ,Age/Gender:" & txtage.Text & "/" & cmbgender.Text & " ,Please Collect Report"


            ' CheckBox3 chooses which label text printshow receives. Button6 is shown only in the
            ' normal, non-second-copy branch.
            If CheckBox3.Checked = True Then
                printshow.Label1printshow.Text = "testreportmulti2ndcopy"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            Else
                printshow.Label1printshow.Text = "testreportmulti"
                Button6.Show()
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        Catch ex As Exception
            ' Closes any reader the failing step left open, so later commands on cnt can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        '''''''''''''''''''''''''''''''''multiprint end
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing the form also closes testreportentrysingle.
        testreportentrysingle.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the report shown, header and results, by its report number, as testreportquicknew's
    ''' Button4 does.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The header is removed first and the result rows second, both keyed by the text of
        ' cmbtestregnumber. Only the result grid is cleared afterwards; the other fields keep
        ' their values.
        cmd = New OleDbCommand("delete from newtestdonereport where reportregno=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonedetail where testdonreg=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        DataGridView1result.Rows.Clear()
        MsgBox("<--- Success Delete --->")
    End Sub
    Private Sub cmbtestregnumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestregnumber.SelectedIndexChanged
        ' Nothing loads unless CheckBox1 is checked; the button toggles below set up edit mode.
        If CheckBox1.Checked = True Then

            Button5.Hide()
            Button3.Show()
            Button4.Show()
            Button6.Show()
            Try
                ' Fields are reset to placeholders first. If the header query returns no row,
                ' Rows(0) throws, the Catch shows the message, and these placeholders remain.
                lblmaxascno.Text = 0
                cmbsampleentryno.Text = 0
                cmbrefby.Text = " "
                txtpatientname.Text = " "
                txtnameoftest.Text = " "
                txtage.Text = 0
                cmbgender.Text = " "
                cmbregno.Text = 0
                txttestname.Text = " "

                cmbregno.Text = 0
                Dim tdr2 As New DataSet
                Dim stdr2 As String
                stdr2 = "select * from newtestdonereport where reportregno=?"
                Dim da2 As New OleDbDataAdapter(stdr2, cnt)
                ' The header is matched on the numeric value of the report number, while the
                ' result rows below are matched on its text.
                da2.SelectCommand.Parameters.AddWithValue("@reportregno", Val(cmbtestregnumber.Text))
                Dim cb2 As New OleDbCommandBuilder(da2)
                da2.Fill(tdr2, "newtestdonereport")
                datetimepicker1estbooking.Text = tdr2.Tables(0).Rows(0)(2)
                DateTimePicker1.Text = tdr2.Tables(0).Rows(0)(2)
                cmbrefby.Text = tdr2.Tables(0).Rows(0)(4)
                txtpatientname.Text = tdr2.Tables(0).Rows(0)(6)
                txtnameoftest.Text = tdr2.Tables(0).Rows(0)(7)
                txtage.Text = tdr2.Tables(0).Rows(0)(13)
                cmbgender.Text = tdr2.Tables(0).Rows(0)(14)
                cmbregno.Text = cmbtestregnumber.Text

                txttestname.Text = tdr2.Tables(0).Rows(0)(20)
                ' Column 1 of the header overwrites the report number copied just above. Later
                ' steps use it as the customer id for the test list and, through Val, as testidno
                ' in the zero-parameter lookup.
                cmbregno.Text = tdr2.Tables(0).Rows(0)(1)

                DataGridView1result.Rows.Clear()

                cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("@testdonreg", cmbtestregnumber.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' Header columns 0 to 11 fill the first twelve cells and reader(13) goes to
                    ' cell 18. Cells 12 to 17 start at 0, and reader(12) is not shown.
                    DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), 0, 0, 0, 0, 0, 0, reader(13))
                Loop
                reader.Close()
                ' Cell 13 becomes 1 when a matching testnamezeropara row has a non-null first
                ' column, otherwise 0. With several matches, the last row decides.
                For i = 0 To DataGridView1result.Rows.Count - 1
                    DataGridView1result.Rows(i).Cells(13).Value = 0
                    cmd = New OleDbCommand("select * from testnamezeropara where testidno=" & Val(cmbregno.Text) & " and parametername=?", cnt)
                    cmd.Parameters.AddWithValue("@parametername", DataGridView1result.Rows(i).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            DataGridView1result.Rows(i).Cells(13).Value = 0
                        Else
                            DataGridView1result.Rows(i).Cells(13).Value = 1
                        End If
                    Loop
                    reader.Close()
                Next i

                DataGridView1confirmtest.Rows.Clear()
                If cmbformatname.Text = "0" Then
                    cmbformatname.Text = "testreport"
                End If
                DataGridView1testbooking.Hide()
                ' MAX over no rows returns a single null, which sets lblmaxascno to 0.
                cmd = New OleDbCommand("select max(ascno) from newtestdonedetail where testdonreg=?", cnt)
                cmd.Parameters.AddWithValue("@testdonreg", cmbtestregnumber.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        lblmaxascno.Text = 0
                    Else
                        lblmaxascno.Text = reader(0)
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                DataGridView2selectedtest.Show()

                DataGridView2selectedtest.Rows.Clear()
                ' The literal 0 fills column 2 as a placeholder until a test-group id is found for
                ' the row.
                cmd = New OleDbCommand("select customerid,reportregno,0,testname from newtestdonereport where customerid=?", cnt)
                cmd.Parameters.AddWithValue("@customerid", Val(cmbregno.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True

                    DataGridView2selectedtest.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
                For i = 0 To DataGridView2selectedtest.Rows.Count - 1

                    ' If the join returns several rows for a group, the last one sets the id,
                    ' title and group name. Tests whose group is not found stay unmarked in cell 6
                    ' and are skipped when printing.
                    cmd = New OleDbCommand("select tg.id,t.testgroupname,tg.titlename,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                    cmd.Parameters.AddWithValue("@groupname", DataGridView2selectedtest.Rows(i).Cells(3).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True

                        DataGridView2selectedtest.Rows(i).Cells(2).Value = reader(0)
                        DataGridView2selectedtest.Rows(i).Cells(4).Value = reader(2)
                        DataGridView2selectedtest.Rows(i).Cells(5).Value = reader(3)     'testgroupname


                        DataGridView2selectedtest.Rows(i).Cells(6).Value = 1

                    Loop
                    reader.Close()
                Next i

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Call samplelink()


            For i = 0 To DataGridView1result.Rows.Count - 1
                ' Rows whose cell 8 is "0000" skip this block. For other rows, "+" in cell 1
                ' colours the row green and locks the result; anything else restores white and
                ' black and leaves the result editable.
                If DataGridView1result.Rows(i).Cells(8).Value & "" <> "0000" Then
                    If DataGridView1result.Rows(i).Cells(1).Value = "+" Then
                        DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Green
                        DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.White
                        DataGridView1result.Rows(i).Cells(2).ReadOnly = True

                    Else
                        DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.White
                        DataGridView1result.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                        DataGridView1result.Rows(i).Cells(2).ReadOnly = False
                    End If
                End If

                ' This check runs separately from the one above. For example, a row with cell 8
                ' "0000", cell 1 empty and result "-" turns turquoise and is locked, while a
                ' "0000" row with any other result only becomes editable and keeps its current
                ' colours.
                If DataGridView1result.Rows(i).Cells(1).Value <> "+" Then
                    If DataGridView1result.Rows(i).Cells(2).Value = "-" Then
                        DataGridView1result.Rows(i).DefaultCellStyle.BackColor = Color.Turquoise
                        DataGridView1result.Rows(i).Cells(2).ReadOnly = True
                    Else
                        DataGridView1result.Rows(i).Cells(2).ReadOnly = False

                    End If
                End If
            Next i
        End If


    End Sub

End Class
