' Builds a printable multi-test lab report and loads a saved report back onto the form for review.
' multiprintreport empties the reporta staging table, reads the company header, the referring
' doctor's qualification and optional per-test remarks, then writes one reporta row per result
' parameter of each ticked test before opening printshow. cmbtestregnumber_SelectedIndexChanged
' fills the header fields, the result grid and DataGridView2selectedtest, whose cells 0, 2, 3, 4,
' 5 and 6 are exactly what multiprintreport reads, so a report must be loaded before it can be
' printed. Both methods share the form-level cmd and reader objects and the cnt connection.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The mobile number is copied to printshow when printing, and lblmaxascno receives the highest
    ''' ascno of the loaded report.
    ''' </summary>
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents cmbyear As System.Windows.Forms.ComboBox
    Friend WithEvents lblmaxascno As System.Windows.Forms.Label

    ''' <summary>
    ''' Company header values, set from companyinfo in multiprintreport and copied into every
    ''' reporta row; they persist between calls, so if no companyinfo row matches, the previous
    ''' values are reused.
    ''' </summary>
    Private add1 As String
    Private add2 As String
    Private email As String
    Private website As String
    Private mobile1 As String
    Private drqua As String

    ''' <summary>
    ''' Up to ten remark lines for the test currently being written, reset at the start of each grid
    ''' row in multiprintreport.
    ''' </summary>
    Private rm1 As String
    Private rm2 As String
    Private rm3 As String
    Private rm4 As String
    Private rm5 As String
    Private rm6 As String
    Private rm7 As String
    Private rm8 As String
    Private rm9 As String
    Private rm10 As String

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull.Value into an empty string, so nullable columns
    ''' and empty grid cells become "" instead of throwing.
    ''' </summary>
    Private Function textvalue(value As Object) As String
        Return Convert.ToString(value)
    End Function

    Public Sub multiprintreport()

        ' Clears the staging table first, so the report printshow opens contains only the rows
        ' this call writes.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        Try
            ' Columns are read by position (1, 2, 7, 8, 9, 10), so the companyinfo column order
            ' must stay fixed; if several rows match, the last row read wins.
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                add1 = textvalue(reader.Item(1))
                add2 = textvalue(reader.Item(2))

                email = textvalue(reader.Item(7))
                website = textvalue(reader.Item(8))
                regno = reader.Item(9)
                mobile1 = textvalue(reader.Item(10))
            End While
            reader.Close()

            cmd = New OleDbCommand("select qualification from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' If the doctor has no doctornameentry row, drqua keeps whatever value it held
                ' from an earlier call.
                drqua = reader.Item(0)

            End While
            reader.Close()
            Dim f As Integer = 0

            ' Each DataGridView2selectedtest row is one test; cell 3 holds the test group, cell 0
            ' and cell 2 identify the stored results, and cell 6 marks the test for printing.
            For f = 0 To Me.DataGridView2selectedtest.Rows.Count - 1
                rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = "" : rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""
                If chkremarksprintauto.Checked = True Then
                    cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
                    cmd.Parameters.AddWithValue("?", textvalue(DataGridView2selectedtest.Rows(f).Cells(3).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' These fields are cleared before each test. If the box is unchecked, or
                        ' a test group has no testremarks row, no remarks are written for that
                        ' test.
                        rm1 = textvalue(reader.Item(0))
                        rm2 = textvalue(reader.Item(1))
                        rm3 = textvalue(reader.Item(2))
                        rm4 = textvalue(reader.Item(3))
                        rm5 = textvalue(reader.Item(4))
                        rm6 = textvalue(reader.Item(5))
                        rm7 = textvalue(reader.Item(6))
                        rm8 = textvalue(reader.Item(7))
                        rm9 = textvalue(reader.Item(8))
                        rm10 = textvalue(reader.Item(9))

                    End While
                    reader.Close()
                End If

                ' Cell 6 is set to 1 when a report is loaded; an empty cell matches neither True
                ' nor 1, so tests whose group lookup found nothing are skipped.
                If (DataGridView2selectedtest.Rows(f).Cells(6).Value = True Or DataGridView2selectedtest.Rows(f).Cells(6).Value = 1) Then

                    ' Blanking the year box makes the age column read as the age plus two spaces,
                    ' e.g. txtage "35" gives "35  ".
                    cmbyear.Text = " "
                    cmd = New OleDbCommand("select parameter,normalvalue,result,unitname,arrowmark from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(f).Cells(0).Value)
                    cmd.Parameters.AddWithValue("?", DataGridView2selectedtest.Rows(f).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read

                        ' OleDb binds "?" parameters by position, so the 38 AddWithValue calls
                        ' below must stay in the same order as the 38 listed columns. r15 and r27
                        ' to r44 are not written, and r11 and r12 both receive cell 4.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                        cmd.Parameters.AddWithValue("?", txtage.Text + " " + cmbyear.Text)
                        cmd.Parameters.AddWithValue("?", cmbgender.Text)
                        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                        cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
                        cmd.Parameters.AddWithValue("?", cmbregno.Text)
                        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                        cmd.Parameters.AddWithValue("?", textvalue(add1))
                        cmd.Parameters.AddWithValue("?", textvalue(DataGridView2selectedtest.Rows(f).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", textvalue(DataGridView2selectedtest.Rows(f).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", textvalue(DataGridView2selectedtest.Rows(f).Cells(5).Value))
                        ' parameter, normalvalue and result fill r14, r16 and r17; unitname (item
                        ' 3) goes to r24 and arrowmark (item 4) to r56.
                        cmd.Parameters.AddWithValue("?", textvalue(reader.Item(0)))
                        cmd.Parameters.AddWithValue("?", textvalue(reader.Item(1)))
                        cmd.Parameters.AddWithValue("?", textvalue(reader.Item(2)))
                        cmd.Parameters.AddWithValue("?", textvalue(add2))
                        cmd.Parameters.AddWithValue("?", textvalue(email))
                        cmd.Parameters.AddWithValue("?", textvalue(website))
                        cmd.Parameters.AddWithValue("?", textvalue(regno))
                        cmd.Parameters.AddWithValue("?", textvalue(mobile1))
                        cmd.Parameters.AddWithValue("?", textvalue(DataGridView2selectedtest.Rows(f).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", textvalue(reader.Item(3)))
                        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                        ' r26 is always written as the text "0".
                        cmd.Parameters.AddWithValue("?", "0")
                        cmd.Parameters.AddWithValue("?", textvalue(rm1))
                        cmd.Parameters.AddWithValue("?", textvalue(rm2))
                        cmd.Parameters.AddWithValue("?", textvalue(rm3))
                        cmd.Parameters.AddWithValue("?", textvalue(rm4))
                        cmd.Parameters.AddWithValue("?", textvalue(rm5))
                        cmd.Parameters.AddWithValue("?", textvalue(rm6))
                        cmd.Parameters.AddWithValue("?", textvalue(rm7))
                        cmd.Parameters.AddWithValue("?", textvalue(rm8))
                        cmd.Parameters.AddWithValue("?", textvalue(rm9))
                        cmd.Parameters.AddWithValue("?", textvalue(rm10))
                        cmd.Parameters.AddWithValue("?", textvalue(drqua))
                        cmd.Parameters.AddWithValue("?", textvalue(reader.Item(4)))
                        ' r60 is the 1-based position of the test in the grid, so every parameter
                        ' row of the first test gets 1 and every row of the third test gets 3,
                        ' which keeps each test's lines grouped.
                        cmd.Parameters.AddWithValue("?", f + 1)
                        cmd.ExecuteNonQuery()
                    End While
                    reader.Close()

                End If
            Next
            ' For example, age "35" and gender "Male" give "<name> ,Age/Gender:35/Male ,Please
            ' Collect Report".
            printshow.txtmobno.Text = txtmobileno.Text
            printshow.txtreportname.Text = txtpatientname.Text & " ,Age/Gender:" & txtage.Text & "/" & cmbgender.Text & " ,Please Collect Report"
            ' CheckBox3 sets the label text to "testreportmulti2ndcopy" instead of
            ' "testreportmulti"; only the non-copy path also shows Button6.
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
            ' Closes a reader left open by the failed step before the error message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub




    ''' <summary>
    ''' Closes the testreportentrysingle form together with this one.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        testreportentrysingle.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the report shown, header and results, by its report number, as testreportquicknew's
    ''' Button4 does.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The header row is keyed by reportregno and the result rows by testdonreg, and both use
        ' the same report number.
        cmd = New OleDbCommand("delete from newtestdonereport where reportregno=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonedetail where testdonreg=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        ' Only the result grid is cleared; the header text boxes keep the deleted report's values.
        DataGridView1result.Rows.Clear()
        MsgBox("<--- Success Delete --->")
    End Sub

    ''' <summary>
    ''' Does nothing unless CheckBox1 is ticked. It swaps Button5 for Buttons 3, 4 and 6 and then
    ''' reloads the form from the chosen report number.
    ''' </summary>
    Private Sub cmbtestregnumber_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbtestregnumber.SelectedIndexChanged
        If CheckBox1.Checked = True Then
            Button5.Hide()
            Button3.Show()
            Button4.Show()
            Button6.Show()
            Try
                ' Resets every header field first, so a report number with no newtestdonereport
                ' row leaves blank or zero fields: Rows(0) then throws and the Catch shows the
                ' message.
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
                Dim ds1 As New DataSet
                Dim str As String = "select * from newtestdonereport where reportregno=?"
                Dim da1 As New OleDbDataAdapter(str, cnt)
                da1.SelectCommand.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "newtestdonereport")
                ' Header columns are read by position; column 2 fills both date pickers.
                datetimepicker1estbooking.Text = ds1.Tables(0).Rows(0).Item(2)
                DateTimePicker1.Text = ds1.Tables(0).Rows(0).Item(2)
                cmbrefby.Text = ds1.Tables(0).Rows(0).Item(4)
                txtpatientname.Text = ds1.Tables(0).Rows(0).Item(6)
                txtnameoftest.Text = ds1.Tables(0).Rows(0).Item(7)
                txtage.Text = ds1.Tables(0).Rows(0).Item(13)
                cmbgender.Text = ds1.Tables(0).Rows(0).Item(14)
                cmbregno.Text = cmbtestregnumber.Text
                txttestname.Text = ds1.Tables(0).Rows(0).Item(20)
                ' This overwrites the report number assigned just above, so cmbregno ends up
                ' holding header column 1, which the zero-parameter lookup and the customerid
                ' query below both use.
                cmbregno.Text = ds1.Tables(0).Rows(0).Item(1)

                DataGridView1result.Rows.Clear()
                cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Reader columns 0 to 11 fill cells 0 to 11, cells 12 to 17 get 0, and column
                    ' 13 goes to cell 18; column 12 is not used.
                    DataGridView1result.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), 0, 0, 0, 0, 0, 0, reader.Item(13))


                End While
                reader.Close()

                Dim v As Integer = 0
                ' Cell 13 becomes 1 only when testnamezeropara has a matching row with a non-null
                ' first column; otherwise it stays 0, and with several matches the last row
                ' decides.
                For v = 0 To DataGridView1result.Rows.Count - 1
                    DataGridView1result.Rows(v).Cells(13).Value = 0
                    ' Val turns an empty or non-numeric cmbregno into 0 and reads a leading
                    ' number, e.g. "12abc" gives 12.
                    cmd = New OleDbCommand("select * from testnamezeropara where testidno=" & Val(cmbregno.Text) & " and parametername=?", cnt)
                    cmd.Parameters.AddWithValue("?", textvalue(DataGridView1result.Rows(v).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        If IsDBNull(reader.Item(0)) Then
                            DataGridView1result.Rows(v).Cells(13).Value = 0
                        Else
                            DataGridView1result.Rows(v).Cells(13).Value = 1
                        End If

                    End While
                    reader.Close()
                Next

                Me.DataGridView1selecttest.Rows.Clear()

                ' A format name of "0" is replaced with the default "testreport".
                If cmbformatname.Text = "0" Then
                    cmbformatname.Text = "testreport"

                End If
                Me.DataGridView1testbooking.Hide()
                ' max returns NULL when the report has no detail rows, so the label then shows 0.
                cmd = New OleDbCommand("select max(ascno) from newtestdonedetail where testdonreg=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        lblmaxascno.Text = 0
                    Else
                        lblmaxascno.Text = reader.Item(0)
                    End If

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                DataGridView2selectedtest.Show()
                Me.DataGridView2selectedtest.Rows.Clear()
                ' The literal 0 fills cell 2 as a placeholder until the group lookup below
                ' replaces it with tg.id.
                cmd = New OleDbCommand("select customerid,reportregno,0,testname from newtestdonereport where customerid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read

                    Me.DataGridView2selectedtest.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
                Dim ek As Integer = 0
                ' For each test, the testgroupname row whose groupname equals cell 3 fills cell 2
                ' (id), cell 4 (title) and cell 5 (group name), and cell 6 is set to 1 so
                ' multiprintreport prints the test.
                For ek = 0 To Me.DataGridView2selectedtest.Rows.Count - 1
                    cmd = New OleDbCommand("select tg.id,t.testgroupname,tg.titlename,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", textvalue(Me.DataGridView2selectedtest.Rows(ek).Cells(3).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        Me.DataGridView2selectedtest.Rows(ek).Cells(2).Value = reader.Item(0)
                        Me.DataGridView2selectedtest.Rows(ek).Cells(4).Value = reader.Item(2)
                        Me.DataGridView2selectedtest.Rows(ek).Cells(5).Value = reader.Item(3)

                        Me.DataGridView2selectedtest.Rows(ek).Cells(6).Value = 1

                    End While
                    reader.Close()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            samplelink()
            Dim j As Integer = 0

            ' Rows whose cell 8 is not "0000" are shown green and locked when cell 1 is "+", and
            ' white and editable otherwise.
            For j = 0 To DataGridView1result.Rows.Count - 1

                If textvalue(DataGridView1result.Rows(j).Cells(8).Value) <> "0000" Then

                    If DataGridView1result.Rows(j).Cells(1).Value = "+" Then

                        DataGridView1result.Rows(j).DefaultCellStyle.BackColor = Color.Green
                        DataGridView1result.Rows(j).DefaultCellStyle.ForeColor = Color.White
                        DataGridView1result.Rows(j).Cells(2).ReadOnly = True
                    Else
                        DataGridView1result.Rows(j).DefaultCellStyle.BackColor = Color.White
                        DataGridView1result.Rows(j).DefaultCellStyle.ForeColor = Color.Black
                        DataGridView1result.Rows(j).Cells(2).ReadOnly = False
                    End If

                End If
                ' A separate pass for rows without "+": a "-" result becomes turquoise and
                ' read-only, which overrides the white set above. For example, cell 8 "0000", cell
                ' 1 "" and cell 2 "-" skips the first block and ends turquoise and locked.
                If DataGridView1result.Rows(j).Cells(1).Value <> "+" Then

                    If DataGridView1result.Rows(j).Cells(2).Value = "-" Then
                        DataGridView1result.Rows(j).DefaultCellStyle.BackColor = Color.Turquoise
                        DataGridView1result.Rows(j).Cells(2).ReadOnly = True
                    Else
                        DataGridView1result.Rows(j).Cells(2).ReadOnly = False
                    End If

                End If
            Next
        End If
    End Sub

End Class
