Imports System.Data.OleDb

Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    Friend WithEvents datagrideview1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents datetimepicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents cmbusername As System.Windows.Forms.ComboBox
    Friend WithEvents txtsampleamttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiptamt As System.Windows.Forms.TextBox
    Friend WithEvents txtopdbillamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdischargeamt As System.Windows.Forms.TextBox
    Friend WithEvents txtvoucheramt As System.Windows.Forms.TextBox
    Friend WithEvents txtipdamt As System.Windows.Forms.TextBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1testname As System.Windows.Forms.DataGridView

    Dim totalcollection, regamt, sampleamt, dischargeamt, voucheramt, opdbillamt, opdbillamtlst, ipdamt, advamt As Decimal

    Public Sub sampletestgroupreport()

        ' Clearing first keeps repeated calls from stacking a second set of rows under the first.
        DataGridView1testname.Rows.Clear()
        ' The literal 0 fills the third column, so every row starts with a zero total before the
        ' per-test sums replace it.
        cmd = New OleDbCommand("select testgroup,testname,0 from testname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1testname.Rows.Add(reader(0), reader(1), reader(2))
        End While
        reader.Close()
        Dim a As Integer
        Dim x, y As Integer
        y = 0
        ' The loop visits index 0 through Count-1. With an empty testname table x is -1, so the
        ' loop body never runs.
        x = DataGridView1testname.Rows.Count - 1
        For a = y To x
            ' The dates are written into the SQL text as MM-dd-yyyy between # delimiters, which is
            ' the Access date-literal form, and the time of day is dropped. The test name is bound
            ' through the positional ? parameter.
            cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            ' Prefixing with "" & turns a Nothing cell value into an empty string, so the
            ' parameter is never given Nothing.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(a).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' SUM over no matching rows still returns one row holding NULL. This check turns
                ' that NULL into 0 instead of putting DBNull in the cell.
                If IsDBNull(reader(0)) Then
                    DataGridView1testname.Rows(a).Cells(2).Value = 0
                Else
                    DataGridView1testname.Rows(a).Cells(2).Value = reader(0)
                End If
            End While
            reader.Close()
            ' This is the same sum limited to entries whose regno is not 0. The 0 is joined into
            ' the SQL text as a literal, not passed as a parameter.
            cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno<>" & 0 & "", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(a).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1testname.Rows(a).Cells(3).Value = 0
                Else
                    DataGridView1testname.Rows(a).Cells(3).Value = reader(0)
                End If
            End While
            reader.Close()
            ' This is the complement of the previous query. For rows with a non-null regno,
            ' columns 3 and 4 together add up to column 2.
            cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno=" & 0 & "", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(a).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1testname.Rows(a).Cells(4).Value = 0
                Else
                    DataGridView1testname.Rows(a).Cells(4).Value = reader(0)
                End If
            End While
            reader.Close()
            ' COUNT returns 0 rather than NULL when nothing matches, so this DBNull branch only
            ' guards. Column 5 gets the number of non-null receivetestamt values with regno 0.
            cmd = New OleDbCommand("select count(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno=" & 0 & "", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(a).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1testname.Rows(a).Cells(5).Value = 0
                Else
                    DataGridView1testname.Rows(a).Cells(5).Value = reader(0)
                End If
            End While
            reader.Close()
        Next
        DataGridView1testname.Show()
' This drops tests with a zero total. The For bound is fixed on entry and RemoveAt shifts later
' rows up, so GoTo C restarts the scan from index 0 after each removal. For example, totals 0,5,0
' remove index 0, then the new index 1, and a final pass over 5 removes nothing.
C:      For b = 0 To DataGridView1testname.Rows.Count - 1
            If DataGridView1testname.Rows(b).Cells(2).Value = 0 Then
                DataGridView1testname.Rows.RemoveAt(b)
                GoTo C
            End If
        Next
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox1.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Load sets the initial control states, fills the test, user and doctor lists, then shows or
    ''' creates the daily report reference number in txtrefnodaily.
    ''' </summary>
    Private Sub dailycollection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chksamplealldues.Checked = True
        ComboBox1.Enabled = False
        cmbusername.Hide()
        Button6.Hide()
        cmbusername.Enabled = False
        cmbtestname.Text = "ALL TEST"
        ' Both pickers are set through Text to the current date and time, so the range covers only
        ' today until the user changes it.
        datetimepicker1start.Text = Now()
        DateTimePicker1end.Text = Now()

        ' The Show and then Hide leave cmbtestname hidden when loading finishes.
        cmbtestname.Show()
        cmbtestname.Hide()
        Button5.Hide()
        PictureBox1.Hide()
        ComboBox1.Select()
        Try
            ' Test names and then group names are appended to the same cmbtestname list. Each
            ' block is sorted on its own, so groups follow all the tests.
            cmd = New OleDb.OleDbCommand("select testname from testname order by testname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbtestname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select groupname from testgroupname order by groupname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbtestname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select username from login", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbusername.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select distinct selectdoctor from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbdoctorconstlat.Items.Add(reader(0))
            End While
            reader.Close()
            ' max becomes the next free refno. MAX(refno)+1 is NULL on an empty table, and that
            ' case is mapped to 1.
            Dim max As Decimal
            Try
                cmd = New OleDb.OleDbCommand("select max(refno)+1 from reportrefrenceno", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        max = 1
                    Else
                        max = reader(0)
                    End If
                End While
                reader.Close()
                ' Both bounds are the same homepage date, so this fetches reference rows dated
                ' that day only.
                cmd = New OleDb.OleDbCommand("select refdate from reportrefrenceno where refdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' This uses VB's loose comparison of the picker text against the stored
                    ' refdate. On a match, the highest existing refno is shown and no new row is
                    ' inserted. For example, with 7 already stored for today, the box shows 7.
                    If datetimepicker1start.Text = reader(0) Then
                        ' The open reader is closed before another command runs on the same
                        ' connection, because an OleDb connection serves one open reader at a
                        ' time.
                        reader.Close()
                        cmd = New OleDb.OleDbCommand("select max(refno) from reportrefrenceno", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            If IsDBNull(reader(0)) Then
                                txtrefnodaily.Text = 0
                            Else
                                txtrefnodaily.Text = reader(0)
                            End If
                        End While
                        reader.Close()
                        ' Exit Sub leaves Load at once, skipping the insert below; nothing else in
                        ' Load follows this point.
                        Exit Sub
                    End If
                End While
                reader.Close()
                ' When no row matches today, a new reference row is stored with max and the start
                ' picker text. For example, a highest refno of 7 inserts and shows 8.
                cmd = New OleDb.OleDbCommand("insert into reportrefrenceno values(" & max & ",'" & datetimepicker1start.Text & "')", cnt)
                cmd.ExecuteNonQuery()
                txtrefnodaily.Text = max
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This rebuilds the reporta table from every grid row plus header and total fields, then opens
    ''' printshow to display it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

' Rows whose column 3 reads "Total Amount :" are removed before export, restarting from index 0
' after each removal because the For bound does not shrink.
A:      For i = 0 To datagrideview1.Rows.Count - 1
            If datagrideview1.Rows(i).Cells(3).Value = "Total Amount :" Then
                datagrideview1.Rows.RemoveAt(i)
                GoTo A
            End If

        Next
        ' Each row read overwrites the receiver text, so if emailsetup holds several rows the last
        ' one read is kept.
        cmd = New OleDb.OleDbCommand("select owneremailid from emailsetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            printshow.txtmailidreceiver.Text = reader(0)
        End While
        reader.Close()
        printshow.lblemailsendname.Text = "incomeexp"
        printshow.Label1printshow.Text = "incomeexp"
        ' reporta is emptied first, so it holds only the rows of this run when printshow opens.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j = 0 To datagrideview1.Rows.Count - 1
            ' The list names 47 columns with 47 placeholders. OleDb binds ? by position and
            ' ignores parameter names, so the AddWithValue calls below must stay in exactly the
            ' column-list order.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14, R16,R17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r59,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            ' Grid cells 0 through 10 go into r4 through r14 in order.
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(5).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(9).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(10).Value)
            ' The range is stored as picker Text strings in R16 and R17, not as date values.
            cmd.Parameters.AddWithValue("?", datetimepicker1start.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1end.Text)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(11).Value)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", cmbusername.Text)
            cmd.Parameters.AddWithValue("?", txtopdbillamt.Text)
            cmd.Parameters.AddWithValue("?", txtreceiptamt.Text)
            cmd.Parameters.AddWithValue("?", txtsampleamttotal.Text)
            cmd.Parameters.AddWithValue("?", txtipdamt.Text)
            cmd.Parameters.AddWithValue("?", txtdischargeamt.Text)
            cmd.Parameters.AddWithValue("?", txtvoucheramt.Text)
            cmd.Parameters.AddWithValue("?", txtopdbillamt.Text)
            cmd.Parameters.AddWithValue("?", txttotalamt.Text)
            ' Cell 15 comes before cell 12 here because the order follows the column list (r32,
            ' r33), not the cell index.
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(15).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(12).Value)
            cmd.Parameters.AddWithValue("?", txtduesamt.Text)
            cmd.Parameters.AddWithValue("?", txtdisamt.Text)
            cmd.Parameters.AddWithValue("?", txtsamplecash.Text)
            cmd.Parameters.AddWithValue("?", txtonlinerecsample.Text)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(16).Value)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(17).Value)
            cmd.Parameters.AddWithValue("?", txtregcash.Text)
            cmd.Parameters.AddWithValue("?", txtopdregonline.Text)
            cmd.Parameters.AddWithValue("?", txtadvreccash.Text)
            cmd.Parameters.AddWithValue("?", txtadvreconline.Text)
            cmd.Parameters.AddWithValue("?", "" & datagrideview1.Rows(j).Cells(18).Value)
            cmd.Parameters.AddWithValue("?", txtrefnodaily.Text)
            ' j+1 gives each exported row a 1-based sequence number in r46.
            cmd.Parameters.AddWithValue("?", j + 1)
            cmd.Parameters.AddWithValue("?", txtcashtotal.Text)
            cmd.Parameters.AddWithValue("?", txtonlinetotal.Text)
            cmd.ExecuteNonQuery()
        Next
        ' As an owned form, printshow stays in front of this form and is closed along with it.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Pressing Enter in ComboBox1 moves focus to the start date picker.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            datetimepicker1start.Select()
        Else
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

End Class
