' Saves a test report's result grid and patient text boxes to the database and then prepares it
' for printing. Button1_Click inserts new detail rows and a header row, and then moves the entry
' number on by one. Button8_Click updates the rows already stored under the current registration
' and entry numbers. Both handlers may first run calculation1, depending on a settingoption flag.
' printsetup picks a print route from the format combo and check boxes; for "defult" it rebuilds
' the reporta table with one row per result line. The form-level cmd, reader and cnt are reused by
' every step, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a cell or field value into text for a parameter. Nothing becomes an empty string and
    ''' any other value becomes its string form.
    ''' </summary>
    Private Function SqlValue(value As Object) As String
        Return "" & value
    End Function

    ''' <summary>
    ''' Stores the grid as a new report: detail rows go into newtestdonedetail and one summary row
    ''' goes into newtestdonereport, and then printing starts.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        ' Each settingoption row whose pathoautocal equals 1 triggers one calculation1 call, so
        ' two such rows would run it twice.
        cmd = New OleDbCommand("select pathoautocal from settingoption ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then
                calculation1()
            End If
        End While
        ' The reader must be closed here, because the following commands share the same
        ' connection.
        reader.Close()
10:
        ' A row is dropped when its result cell (index 2) holds a single space or DBNull. The For
        ' bound is fixed when the loop starts, so removing a row shifts later indexes. The GoTo
        ' therefore restarts the scan at row 0 after each removal, and the loop only completes
        ' once no blank row is left.
        For i As Integer = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(2).Value = " " Then
                DataGridView1result.Rows.RemoveAt(i)
                GoTo 10
            End If
            If IsDBNull(DataGridView1result.Rows(i).Cells(2).Value) Then
                DataGridView1result.Rows.RemoveAt(i)
                GoTo 10
            End If
        Next

        Try
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                ' OleDb binds "?" placeholders by position and not by name, so the AddWithValue
                ' calls must follow the table's column order. The literal '0' fills the eleventh
                ' column. Grid cells 3, 5 and 10 are not read; the entry and registration numbers
                ' come from the text boxes instead.
                cmd = New OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,'0',?,?)", cnt)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", txtpatient.Text)
                cmd.ExecuteNonQuery()
            Next
            ' Writes one header row per report. The quoted literals fill the fixed columns, and
            ' the eleven parameters fill the remaining placeholders in order.
            cmd = New OleDbCommand("insert into newtestdonereport values(?,?,?,'time',?,'not defult remarks save',?,?,'CITY','STATE','mob','no any',?,?,?,'0','0','0','0','0',?,?,'no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtreportdate.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1selecttest.CurrentRow.Cells(0).Value))
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' A failed insert only shows its message; printing and the reset below still run.
            MsgBox(ex.Message)
        End Try
        ' printsetup reads the grid, so it has to run before the grid is cleared.
        printsetup()

        ' Val reads the leading number of the text, so "12" becomes 13 and non-numeric text
        ' becomes 1.
        txtentryno.Text = Val(txtentryno.Text) + 1
        DataGridView1result.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Re-saves an existing report by updating the rows already stored for the current registration
    ''' number and entry number.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' save single test report 
        txtyearday.Text = " "
        ' With no result rows there is nothing to update.
        If DataGridView1result.Rows.Count = 0 Then
            MsgBox("Please Selelct Single Test Name")
            Exit Sub
        End If
        chkformulaon.Checked = False
        Dim i, j As Integer

        '------------<cal>--------------------
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        ' Uses the autoboldresult setting to decide whether calculation1 runs, with one call for
        ' each matching row.
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then
                calculation1()
            End If
        End While
        reader.Close()
        '---------------------------------------------
        If checktoactivehbper.Checked = True Then
            ' When the option is on, each haemoglobin row under the four listed spellings gets
            ' cell 22 appended to its result. For example, a result of "12.5" with cell 22 "86"
            ' becomes "12.5   /   86 %".
            For i = 0 To DataGridView1result.Rows.Count - 1
                If DataGridView1result.Rows(i).Cells(0).Value = "Haemoglobin" Or DataGridView1result.Rows(i).Cells(0).Value = "HAEMOGLOBIN" Or DataGridView1result.Rows(i).Cells(0).Value = "HEMOGLOBIN" Or DataGridView1result.Rows(i).Cells(0).Value = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
                    If DataGridView1result.Rows(i).Cells(2).Value > "0" Then
                        DataGridView1result.Rows(i).Cells(2).Value = DataGridView1result.Rows(i).Cells(2).Value & "   /   " & DataGridView1result.Rows(i).Cells(22).Value & " %"
                    End If

                End If
            Next
        End If

        Try
            For i = 0 To DataGridView1result.Rows.Count - 1
                ' Each row is matched on regno, testdonreg and parameter, and the parameter is
                ' written back unchanged. A grid row with no stored match updates nothing and
                ' raises no error.
                cmd = New OleDbCommand("update newtestdonedetail set parameter=?,normalvalue=?,result=?,testdonreg=?,testidno=?,regno=?,uppervalue=?,lowervalue=?,unitname=?,ascno=?,parameter2print='0',remarks1=?,patientname=? where regno=? and testdonreg=? and parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", txtpatient.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(0).Value))
                cmd.ExecuteNonQuery()
            Next
            ' The header is found by reportregno, which is the entry number. Its remarks are reset
            ' to the fixed text on every save.
            cmd = New OleDbCommand("update newtestdonereport set reportregno=?,customerid=?,datereport=?,reporttime=?,doctorname=?,remarks='not defult remarks save',patientname=?,address1=?,age=?,sex=?,testname=?,idno=? where reportregno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("?", txttimename.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here skips the success message and the print prompt.
            Exit Sub
        End Try
        ' This is reached only when the Try block above finished.
        MsgBox("<-- Success Test Report [ " & txttestname.Text & " ]")
        'printing -------------------strat
        If chkonebyoneprint.Checked = True Then
            ' Printing is offered only when one-by-one printing is checked and the user answers
            ' Yes. After printing, the multi-report view is closed.
            If MsgBox("UPDATE SUCCESS -> DO YOU WANT PRINT ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                printsetup()
                testreportmultireportview.Close()
            End If
        End If
        'printing -------------------end

    End Sub

    ''' <summary>
    ''' Chooses how the current report is printed, and for the "defult" format fills the reporta
    ''' table that the report form reads.
    ''' </summary>
    Sub printsetup()
        If chkremarksprintauto.Checked = True Then
            ' Loads the ten remark lines for the test named in txttestname into rm1 to rm10. If
            ' several rows match, the last one wins. If none match, or this option is off, the rm
            ' fields keep whatever values they held before.
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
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
        ' The "testreportmulti" format and the advance-print option each hand off to another form
        ' and skip the reporta path.
        If cmbformatname.Text = "testreportmulti" Then
            testreportsinglepageprint()
            Exit Sub
        End If
        Dim i, j As Integer
        If chkadvanceprinton.Checked = True Then
            ' pathoprinterp reads Label1 to learn which report it is printing. Making it an owned
            ' form keeps it above this form.
            pathoprinterp.Label1.Text = "testreport2"
            AddOwnedForm(pathoprinterp)
            pathoprinterp.Show()

            Exit Sub
        End If


        If cmbformatname.Text = "defult" Then
            calculation1()

            ' reporta holds only the report being printed, so every row left from an earlier print
            ' is deleted first.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For j = 0 To DataGridView1result.Rows.Count - 1
                ' A unit cell holding exactly "0" is blanked so it does not appear on the report.
                ' "0000" is left as it is and is tested further down.
                If DataGridView1result.Rows(j).Cells(8).Value = "0" Then DataGridView1result.Rows(j).Cells(8).Value = " "
                If DataGridView1result.Rows(j).Cells(8).Value = "0" Then DataGridView1result.Rows(j).Cells(8).Value = " "
            Next
            ' Company details are taken from companyinfo by column position for the company
            ' selected on the login form. If several rows match, the last one wins.
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                add1 = reader(1)
                add2 = reader(2)
                email = reader(7)
                website = reader(8)
                regno = reader(9)
                mobile1 = reader(10)
            End While
            reader.Close()
            ' An empty grid gets one blank row, so the report still produces a single row carrying
            ' the header fields.
            If DataGridView1result.Rows.Count = 0 Then
                DataGridView1result.Rows.Add()
            End If


            For i = 0 To DataGridView1result.Rows.Count - 1

                ' Fetches the stored remarks for this parameter. They are later written into
                ' reporta as method text for the same line.
                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(0).Value))
                methodprint = ""
                reader = cmd.ExecuteReader
                While reader.Read

                    ' If no testnamedetail row matches, methodprint is empty for this parameter.
                    methodprint = reader(0)
                End While
                reader.Close()
                If IsNumeric(Val(DataGridView1result.Rows(i).Cells(2).Value)) Then
                    ' A row with normal value "0" and unit "0000" is treated as a heading, and its
                    ' name is wrapped in bold tags in cell 10.
                    If DataGridView1result.Rows(i).Cells(1).Value = "0" And DataGridView1result.Rows(i).Cells(8).Value = "0000" Then
                        DataGridView1result.Rows(i).Cells(10).Value = "<b>" & DataGridView1result.Rows(i).Cells(0).Value & "</b>"
                    End If
                End If

                ' Placeholders are positional. The literals in the middle fill the fixed columns,
                ' so every AddWithValue below must stay in this exact order.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r57) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'mob','reg',0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(add1))
                cmd.Parameters.AddWithValue("?", SqlValue(add2))
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtpatient.Text)
                cmd.Parameters.AddWithValue("?", txtaddress.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", txtgender.Text)
                cmd.Parameters.AddWithValue("?", txtrefby.Text)
                cmd.Parameters.AddWithValue("?", txttestname.Text)
                cmd.Parameters.AddWithValue("?", txtgroupname.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(email))
                cmd.Parameters.AddWithValue("?", SqlValue(website))
                cmd.Parameters.AddWithValue("?", SqlValue(regno))
                cmd.Parameters.AddWithValue("?", SqlValue(mobile1))
                cmd.Parameters.AddWithValue("?", SqlValue(parameter1))
                cmd.Parameters.AddWithValue("?", SqlValue(parameter2))
                cmd.Parameters.AddWithValue("?", SqlValue(splreport))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(14).Value))
                ' Cell 9 is passed as its raw value, and an empty cell (Nothing) is sent as DBNull
                ' instead of an empty string.
                cmd.Parameters.AddWithValue("?", If(DataGridView1result.Rows(i).Cells(9).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(DataGridView1result.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", SqlValue(methodprint))
                cmd.Parameters.AddWithValue("?", txtpateintmob.Text)
                cmd.Parameters.AddWithValue("?", SqlValue(rm1))
                cmd.Parameters.AddWithValue("?", SqlValue(rm2))
                cmd.Parameters.AddWithValue("?", SqlValue(rm3))
                cmd.Parameters.AddWithValue("?", SqlValue(rm4))
                cmd.Parameters.AddWithValue("?", SqlValue(rm5))
                cmd.Parameters.AddWithValue("?", SqlValue(rm6))
                cmd.Parameters.AddWithValue("?", SqlValue(rm7))
                cmd.Parameters.AddWithValue("?", SqlValue(rm8))
                cmd.Parameters.AddWithValue("?", SqlValue(rm9))
                cmd.Parameters.AddWithValue("?", SqlValue(rm10))
                cmd.Parameters.AddWithValue("?", txttitleprint.Text)

                cmd.ExecuteNonQuery()
            Next

            ' After reporta is filled, the report form is shown only in one-by-one print mode.
            If chkonebyoneprint.Checked = True Then
                AddOwnedForm(testdonereportshortview1)
                testdonereportshortview1.Show()
            End If
        Else
            ' Any other format name prints through testreportprint, but only in one-by-one mode.
            If chkonebyoneprint.Checked = True Then
                testreportprint()
            End If

        End If

    End Sub
End Class
