' Builds the staging data for a printed test report and opens the print form. It first marks each
' result row of MaskedTextimetime by comparing its value with the range in columns 6 and 7. It
' then empties the reporta table and inserts one row per result, combining form fields, company
' details from companyinfo and each parameter's remarks from testnamedetail. An optional special
' report from DataGridView1 is then written into every reporta row as newline-joined column text,
' or blanked if the user declines. The fields carry company and special-report values from the
' lookup to the insert, and printshow is shown only after all of these writes.
Imports System.Data.OleDb
Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' add1 to mobile1 hold the company row read on each call. If no companyinfo row matches, they
    ''' keep the previous call's values.
    ''' </summary>
    Dim add1 As String
    Dim add2 As String
    Dim email As String
    Dim website As String
    Dim mobile1 As String
    ''' <summary>
    ''' These bind into r37 to r39. They are set at the start only when DataGridView1 has rows, so
    ''' with an empty grid the insert uses whatever an earlier call left.
    ''' </summary>
    Dim parameter1 As String
    Dim parameter2 As String
    Dim splreport As String
    Dim methodprint As String

    ''' <summary>
    ''' Every command runs directly on cnt, which must already be open. Label16L is a flag: 0 means
    ''' the special report is printed, either because the user answered Yes or because DataGridView1
    ''' is empty and no question is asked; 1 means the user answered No.
    ''' </summary>
    Public Sub testreportprint()
        Label16L.Text = 0
        If DataGridView1.Rows.Count > 0 Then
            ' Answering No also sets the flag to 1, so the later branch blanks the special-report
            ' columns.
            If MsgBox("<- DO YOU WANT TO [ PRINT & SAVE ] SPECIAL REPORT ->", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                parameter1 = Label14.Text
                parameter2 = Label15L.Text
                splreport = txttestsplreport.Text
            Else
                parameter1 = ""
                parameter2 = ""
                splreport = ""
                Label16L.Text = 1
            End If
        End If

        ' The table is cleared here and again just before the insert loop.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To MaskedTextimetime.Rows.Count - 1
            ' A stored "0" in column 1 or 8 prints as a single space.
            If MaskedTextimetime.Rows(i).Cells(1).Value = "0" Then MaskedTextimetime.Rows(i).Cells(1).Value = " "
            If MaskedTextimetime.Rows(i).Cells(8).Value = "0" Then MaskedTextimetime.Rows(i).Cells(8).Value = " "
            If IsNumeric(MaskedTextimetime.Rows(i).Cells(2).Value) Then
                ' Column 14 is the printed result and is wrapped in bold tags when it lies outside
                ' the column 6 to column 7 range. For example, 12 with a range of 4 to 10 becomes
                ' <b>12</b>. When column 2 is not numeric, column 14 keeps whatever it held.
                If Val(MaskedTextimetime.Rows(i).Cells(2).Value) < Val(MaskedTextimetime.Rows(i).Cells(6).Value) Or Val(MaskedTextimetime.Rows(i).Cells(2).Value) > Val(MaskedTextimetime.Rows(i).Cells(7).Value) Then
                    MaskedTextimetime.Rows(i).Cells(14).Value = "<b>" & MaskedTextimetime.Rows(i).Cells(2).Value & "</b>"
                Else
                    MaskedTextimetime.Rows(i).Cells(14).Value = MaskedTextimetime.Rows(i).Cells(2).Value
                End If
            End If
            ' Column 11 ends as set by the second comparison below: "$" only when column 2 exceeds
            ' column 6, otherwise "#". A value equal to column 6, such as 4 against 4, gets "#",
            ' and Val gives 0 for text.
            If Val(MaskedTextimetime.Rows(i).Cells(2).Value) < Val(MaskedTextimetime.Rows(i).Cells(6).Value) Then
                MaskedTextimetime.Rows(i).Cells(11).Value = "#"
            Else
                MaskedTextimetime.Rows(i).Cells(11).Value = "$"
            End If
            If Val(MaskedTextimetime.Rows(i).Cells(2).Value) > Val(MaskedTextimetime.Rows(i).Cells(6).Value) Then
                MaskedTextimetime.Rows(i).Cells(11).Value = "$"
            Else
                MaskedTextimetime.Rows(i).Cells(11).Value = "#"
            End If
        Next

        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        ' If several companyinfo rows share the name, the last row read wins.
        While (reader.Read() = True)
            add1 = reader(1)
            add2 = reader(2)

            email = reader(7)
            website = reader(8)
            regno = reader(9)
            mobile1 = reader(10)

        End While
        reader.Close()

        ' The blank row makes sure at least one reporta row is inserted even when there are no
        ' results.
        If MaskedTextimetime.Rows.Count = 0 Then MaskedTextimetime.Rows.Add()

        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For i = 0 To MaskedTextimetime.Rows.Count - 1
            ' methodprint is a field. When no remarks row matches, it is empty for this row.
            cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
            ' Appending "" turns a Nothing cell into an empty string before binding. If several
            ' remarks rows match, the last one wins.
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(0).Value & "")
            methodprint = ""
            reader = cmd.ExecuteReader
            While (reader.Read() = True)
                methodprint = reader(0)
            End While
            reader.Close()
            ' OLE DB binds each ? by position, so the 33 AddWithValue calls must follow the
            ' placeholder order of the column list. Literal values fill r5, r13, r21 to r23 and
            ' r25 to r32, and one of the branches below always overwrites r21 to r23 and r25 to
            ' r32.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46) values(?,?,?,?,'5',?,?,?,?,?,?,?,'testprint',?,?,?,?,?,?,0,0,0,?,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", add1 & "")
            cmd.Parameters.AddWithValue("?", cmbtestname.Text)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(8).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(10).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(11).Value & "")
            ' Column 8 is bound a second time here, into r24. Only the No branch below clears r24
            ' afterwards.
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(8).Value & "")
            cmd.Parameters.AddWithValue("?", email & "")
            cmd.Parameters.AddWithValue("?", website & "")
            cmd.Parameters.AddWithValue("?", regno & "")
            cmd.Parameters.AddWithValue("?", mobile1 & "")
            cmd.Parameters.AddWithValue("?", parameter1 & "")
            cmd.Parameters.AddWithValue("?", parameter2 & "")
            cmd.Parameters.AddWithValue("?", splreport & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(14).Value & "")
            ' r60 gets DBNull only when the cell value is Nothing, because the If operator picks
            ' its second operand only in that case.
            cmd.Parameters.AddWithValue("?", If(MaskedTextimetime.Rows(i).Cells(9).Value, DBNull.Value))
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(i).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", RichTextBox2.Text)
            cmd.Parameters.AddWithValue("?", methodprint & "")
            cmd.Parameters.AddWithValue("?", DateTimePicker1report.Text)
            cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            cmd.ExecuteNonQuery()
        Next

        ' The updates have no WHERE clause, so each value lands on every reporta row just
        ' inserted. With an empty grid, the loop below runs zero times and the columns are set to
        ' empty strings.
        If Label16L.Text = 0 Then
            Dim ss, ss1, ss2, ss3, ss4, ss5, ss6, ss7, ss8, ss9, ss10, ss11 As String
            ss = ""
            ss1 = ""
            ss2 = ""
            ss3 = ""
            ss4 = ""
            ss5 = ""
            ss6 = ""
            ss7 = ""
            ss8 = ""
            ss9 = ""
            ss10 = ""
            ss11 = ""
            ' Each ssN collects column N of DataGridView1 as one line per row. For example, two
            ' rows holding "Hb" and "WBC" in column 0 give "Hb", a newline, "WBC" and a newline.
            ' Columns 0 to 2 go to r21 to r23, and columns 4 to 11 go to r25 to r32.
            For l = 0 To DataGridView1.Rows.Count - 1
                ss = ss & DataGridView1.Rows(l).Cells(0).Value & vbNewLine
                ss1 = ss1 & DataGridView1.Rows(l).Cells(1).Value & vbNewLine
                ss2 = ss2 & DataGridView1.Rows(l).Cells(2).Value & vbNewLine
                ss3 = ss3 & DataGridView1.Rows(l).Cells(3).Value & vbNewLine
                ss4 = ss4 & DataGridView1.Rows(l).Cells(4).Value & vbNewLine
                ss5 = ss5 & DataGridView1.Rows(l).Cells(5).Value & vbNewLine
                ss6 = ss6 & DataGridView1.Rows(l).Cells(6).Value & vbNewLine
                ss7 = ss7 & DataGridView1.Rows(l).Cells(7).Value & vbNewLine
                ss8 = ss8 & DataGridView1.Rows(l).Cells(8).Value & vbNewLine
                ss9 = ss9 & DataGridView1.Rows(l).Cells(9).Value & vbNewLine
                ss10 = ss10 & DataGridView1.Rows(l).Cells(10).Value & vbNewLine
                ss11 = ss11 & DataGridView1.Rows(l).Cells(11).Value & vbNewLine
            Next
            cmd = New OleDbCommand("update reporta set r21=?", cnt)
            cmd.Parameters.AddWithValue("?", ss)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r22=?", cnt)
            cmd.Parameters.AddWithValue("?", ss1)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r23=?", cnt)
            cmd.Parameters.AddWithValue("?", ss2)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r25=?", cnt)
            cmd.Parameters.AddWithValue("?", ss4)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r26=?", cnt)
            cmd.Parameters.AddWithValue("?", ss5)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r27=?", cnt)
            cmd.Parameters.AddWithValue("?", ss6)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r28=?", cnt)
            cmd.Parameters.AddWithValue("?", ss7)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r29=?", cnt)
            cmd.Parameters.AddWithValue("?", ss8)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r30=?", cnt)
            cmd.Parameters.AddWithValue("?", ss9)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r31=?", cnt)
            cmd.Parameters.AddWithValue("?", ss10)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r32=?", cnt)
            cmd.Parameters.AddWithValue("?", ss11)
            cmd.ExecuteNonQuery()
            ' These assignments run after the insert, so they affect only later calls.
            parameter1 = Label14.Text
            parameter2 = Label15L.Text
            splreport = txttestsplreport.Text
        Else
            ' The declined case blanks every column from r21 through r32, including r24.
            cmd = New OleDbCommand("update reporta set r21=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r22=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r23=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r24=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r25=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r26=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r27=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r28=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r29=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r30=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r31=''", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("UPDATE reporta SET r32=''", cnt)
            cmd.ExecuteNonQuery()
            ' Clearing these means a later call with an empty grid inserts no special-report text.
            parameter1 = ""
            parameter2 = ""
            splreport = ""
        End If

        printshow.Label1printshow.Text = ComboBox4.Text
        ' An owned form is minimized and closed along with this form and stays above it. Showing
        ' it comes last, after every reporta write has run.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

End Class
