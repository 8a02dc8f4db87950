' Builds the print data for one patient's test report and then opens the print preview form.
' testreportsinglepageprint first empties two staging tables and refills them: one header row from
' the form's text boxes, and one detail row per result-grid row carrying a formatted result. It
' then empties reporta and writes one row for each detail row of each test in DataGridView2,
' joined with company, doctor, age and remark values. Shared fields such as cnt, cmd, reader and
' the company values carry data between these steps, so the staging inserts must finish before the
' reporta pass reads them back. AddTextParameters supplies the positional string parameters for
' most statements.
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing

Imports System.Drawing.Graphics


Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The deletes and staging inserts run outside the Try, so an error there reaches the caller.
    ''' From the reporta delete onward, any exception only shows a message box, and rows already
    ''' written stay in place.
    ''' </summary>
    Public Sub testreportsinglepageprint()

        Dim i, k As Integer
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()
        ' OleDb binds the ten ? markers by position into a 29-value row, with fixed texts filling
        ' the other slots. Adding or reordering a column in newtestdonereportprint means changing
        ' this list and the argument order below together.
        cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        AddTextParameters(cmd, txtentryno.Text, txtregno.Text, txtreportdate.Text, txtcollectiondate.Text, txtrefby.Text, txtpatient.Text, txtaddress.Text, txtreportdate.Text, txtage.Text, txtgender.Text)
        cmd.ExecuteNonQuery()

        For i = 0 To DataGridView1result.Rows.Count - 1

            If pathocoloursetp = 0 Then

                ' Cell 14 is the value that gets printed. It starts as the raw result from cell 2,
                ' so rows that skip the range test below still print their result.
                DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                ' Val reads a leading number, so a result such as "12 mg" passes this test even
                ' though IsNumeric rejects it, and is then compared as 12.
                If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0 Then


                    ' A result is out of range when it is below cell 6 or above cell 7. For
                    ' example, with a range of 4.0 to 11.0, a result of 12.5 becomes
                    ' "<b>12.5</b>". A result that is not a number, or a row whose bounds are
                    ' both 0, keeps the plain value.
                    If ((Val(DataGridView1result.Rows(i).Cells(6).Value) > 0) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0)) And ((Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value)) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value))) Then

                        DataGridView1result.Rows(i).Cells(14).Value = "<b>" & DataGridView1result.Rows(i).Cells(2).Value & "</b>"
                        resultname = DataGridView1result.Rows(i).Cells(14).Value
                    Else
                        DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                    End If
                End If
            Else
                ' In this styled branch, an out-of-range result is wrapped with the configured
                ' size, face and colour instead of bold. For example, low 4, high 11 and result
                ' 3.2 gives 3.2 < 4, so it is wrapped.
                DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                ' A high bound of 0 disables the upper check. With low 70 and high 0, a result of
                ' 150 prints plain.
                If (Val(DataGridView1result.Rows(i).Cells(6).Value) > 0) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0) Then

                    If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Or Val("" & DataGridView1result.Rows(i).Cells(2).Value) <> 0 Then
                        If (Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value)) Or (Val(DataGridView1result.Rows(i).Cells(7).Value) > 0 And Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value)) Then
                            ' pathosize, pathofont and pathocolour are placed unquoted into the
                            ' font attributes, so each must be a single token.
                            DataGridView1result.Rows(i).Cells(14).Value = "<h1><font size=" & pathosize & " face=" & pathofont & " color=" & pathocolour & "><u> " & DataGridView1result.Rows(i).Cells(2).Value & "</h1></font></u>"
                        Else
                            DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value
                        End If

                    End If

                End If
            End If


        Next


        ' With either setting of autoboldonoff, one detail row is inserted per grid row with the
        ' same twelve values.
        If autoboldonoff = 1 Then
            For i = 0 To DataGridView1result.Rows.Count - 1


                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' The third value is the formatted cell 14, not the raw cell 2, so the markup
                ' built above is what the reporta pass later reads back as the result.
                AddTextParameters(cmd, DataGridView1result.Rows(i).Cells(0).Value, DataGridView1result.Rows(i).Cells(1).Value, DataGridView1result.Rows(i).Cells(14).Value, DataGridView1result.Rows(i).Cells(3).Value, DataGridView1result.Rows(i).Cells(4).Value, DataGridView1result.Rows(i).Cells(8).Value, DataGridView1result.Rows(i).Cells(11).Value, DataGridView1result.Rows(i).Cells(17).Value, DataGridView1result.Rows(i).Cells(18).Value, DataGridView1result.Rows(i).Cells(19).Value, DataGridView1result.Rows(i).Cells(20).Value, DataGridView1result.Rows(i).Cells(21).Value)
                cmd.ExecuteNonQuery()
            Next
        Else

            For i = 0 To DataGridView1result.Rows.Count - 1


                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddTextParameters(cmd, DataGridView1result.Rows(i).Cells(0).Value, DataGridView1result.Rows(i).Cells(1).Value, DataGridView1result.Rows(i).Cells(14).Value, DataGridView1result.Rows(i).Cells(3).Value, DataGridView1result.Rows(i).Cells(4).Value, DataGridView1result.Rows(i).Cells(8).Value, DataGridView1result.Rows(i).Cells(11).Value, DataGridView1result.Rows(i).Cells(17).Value, DataGridView1result.Rows(i).Cells(18).Value, DataGridView1result.Rows(i).Cells(19).Value, DataGridView1result.Rows(i).Cells(20).Value, DataGridView1result.Rows(i).Cells(21).Value)
                cmd.ExecuteNonQuery()
            Next
        End If
        ' reporta holds only the current report. It is cleared before the per-test rows are
        ' written, so a reprint does not duplicate rows.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            Dim ro63 As DataSet
            Dim strcommand3 As String

            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter

            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' If several company rows match, the last one's values remain. If none match, add1
            ' through mobile1 keep whatever they held before.
            While reader.Read
                add1 = reader(1)
                add2 = reader(2)
                email = reader(7)
                website = reader(8)
                regno = reader(9)
                mobile1 = reader(10)
            End While
            reader.Close()

            cmd = New OleDbCommand("select qualification from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("@doctorname", txtrefby.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                drqua = reader(0)
            End While
            reader.Close()
            ro63 = New DataSet
            strcommand3 = "select ageyeear from sampleentry where patientregno=?"
            da = New OleDbDataAdapter(strcommand3, cnt)
            AddTextParameters(da.SelectCommand, txtregno.Text)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ro63, "sampleentry")
            txtyearday.Text = " "
            ' Rows(0) throws when no sampleentry row has this registration number. The Catch then
            ' shows the message and the print form is not opened.
            txtyearday.Text = (ro63.Tables(0).Rows(0)(0))

            For i = 0 To DataGridView2.Rows.Count - 1


                If chkremarksprintauto.Checked = True Then

                    cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroup", "" & DataGridView2.Rows(i).Cells(3).Value)
                    ' The remarks are cleared before each lookup so that a test group with no
                    ' remarks row prints blanks instead of the previous test's remarks. When
                    ' chkremarksprintauto is unchecked, rm1 to rm10 keep their earlier values.
                    rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = "" : rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""

                    reader = cmd.ExecuteReader
                    While reader.Read
                        rm1 = (reader(0))
                        rm2 = (reader(1))
                        rm3 = (reader(2))
                        rm4 = (reader(3))
                        rm5 = (reader(4))
                        rm6 = (reader(5))
                        rm7 = (reader(6))
                        rm8 = (reader(7))
                        rm9 = (reader(8))
                        rm10 = (reader(9))

                    End While
                    reader.Close()
                End If
                ' Every pass assigns the same value, cell 11 of result-grid row i. After the loop,
                ' regno holds that value instead of the company value, and this is what reaches
                ' r20.
                For k = 0 To DataGridView1result.Rows.Count - 1

                    regno = DataGridView1result.Rows(i).Cells(11).Value

                Next
                ' This reads back the staged detail rows whose testdonreg and testidno match cells
                ' 1 and 2 of this test's DataGridView2 row.
                cmd = New OleDbCommand("select parameter,normalvalue,result,unitname,arrowmark,testmethod,testremarks1,testremarks2,testremarks3,testremarks4 from newtestdonereportdetailprint where " & "testdonreg=? and testidno=?", cnt)
                AddTextParameters(cmd, DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(2).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    resultname = reader(2)
                    If chkqrcodeprint.Checked = False Then
                        ' The 38 parameters fill r1 to r14, r16 to r26 and r45 to r57, in that
                        ' order. The literal i + 1 goes to r60, the next 12 parameters go to r27,
                        ' r59 and r28 to r37, and ro63 receives the text 'ro63'. For the third
                        ' test (i = 2), r60 is 3, r14 gets the parameter name and r27 gets
                        ' testmethod.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r60,r27,r59,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,ro63) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & i + 1 & ",?,?,?,?,?,?,?,?,?,?,?,?,'ro63')", cnt)
                        AddTextParameters(cmd, txtpatient.Text, txtage.Text & " " & txtyearday.Text, txtgender.Text, txtentryno.Text, txtaddress.Text, txtregno.Text, txtreportdate.Text, txtrefby.Text, login.ComboBox1.Text, add1, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(5).Value, reader(0), reader(1), reader(2), add2, email, website, regno, mobile1, DataGridView2.Rows(i).Cells(2).Value, reader(3), txtcollectiondate.Text, lblusermake.Text, rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10, drqua, reader(4), txttitleprint.Text, reader(5), rm10, txtmanualregno.Text, lblcollectiontime.Text, DateTimePicker1reportime.Text, txtrecdate.Text, DateTimePicker1rectime.Text, txtpateintmob.Text, reader(6), reader(7), reader(8), reader(9))
                        cmd.ExecuteNonQuery()

                    Else
                        Dim smstext As String

                        ' The QR text depends only on form fields and the lanviniapathoerp labels,
                        ' so every detail row of the report encodes the same text.
                        smstext = "Collection Date : " & txtcollectiondate.Text & "  ,Report Date : " & txtreportdate.Text & " ,No of Test : " & DataGridView2.Rows.Count & ", Patient:." & txtpatient.Text & " ,Gender / Age : " & txtgender.Text & " / " & txtage.Text & " ,Address : " & txtaddress.Text & " ,Mob No :" & txtpateintmob.Text & " , Reg No :" & txtregno.Text & " ,Reguard : " & lanviniapathoerp.Label1.Text & " , " & lanviniapathoerp.Label2.Text & " , Lab Reg No." & lanviniapathoerp.lbllabregno.Text & ""
                        Dim byteimage() As Byte = GenerateQRCode(smstext)

                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r60,r27,r59,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,ro63) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & i + 1 & ",?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        AddTextParameters(cmd, txtpatient.Text, txtage.Text & " " & txtyearday.Text, txtgender.Text, txtentryno.Text, txtaddress.Text, txtregno.Text, txtreportdate.Text, txtrefby.Text, login.ComboBox1.Text, add1, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(5).Value, reader(0), reader(1), reader(2), add2, email, website, regno, mobile1, DataGridView2.Rows(i).Cells(2).Value, reader(3), txtcollectiondate.Text, lblusermake.Text, rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10, drqua, reader(4), txttitleprint.Text, reader(5), rm10, txtmanualregno.Text, lblcollectiontime.Text, DateTimePicker1reportime.Text, txtrecdate.Text, DateTimePicker1rectime.Text, txtpateintmob.Text, reader(6), reader(7), reader(8), reader(9))
                        ' The image is added after the 50 text parameters, so it binds to the 51st
                        ' marker, which is ro63. When GenerateQRCode returns Nothing, DBNull is
                        ' stored.
                        cmd.Parameters.AddWithValue("@ro63", If(byteimage IsNot Nothing, CObj(byteimage), DBNull.Value))
                        cmd.ExecuteNonQuery()

                    End If


                End While
                reader.Close()
            Next

            printshow.txtmobno.Text = txtpateintmob.Text
            printshow.txtreportname.Text = txtpatient.Text & " ,Age/Gender:" & txtage.Text & "/" & txtgender.Text & " ,Please Collect Report"
            ' The text placed in Label1printshow selects which report printshow shows. CheckBox3
            ' chooses the second-copy report name.
            If CheckBox3.Checked = True Then
                printshow.Label1printshow.Text = "testreportmulti2ndcopy"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            Else
                printshow.Label1printshow.Text = "testreportmulti"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If

        Catch ex As Exception
            ' Only the message is shown. reporta may already hold rows for some tests when this
            ' runs.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Shared Sub AddTextParameters(ByVal command As OleDbCommand, ByVal ParamArray values() As Object)
        For Each value As Object In values
            ' Each value is sent as its Convert.ToString text, so numbers and DBNull reach the
            ' database as strings. The names @p0, @p1 and so on only count up, because OleDb
            ' matches parameters by their order.
            command.Parameters.AddWithValue("@p" & command.Parameters.Count, Convert.ToString(value))
        Next
    End Sub

End Class
