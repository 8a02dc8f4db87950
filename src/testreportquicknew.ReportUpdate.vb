' Loads a patient's test results from newtestdonedetail into DataGridView1 and turns them into
' printable reports. Each print run first deletes every row from the scratch tables
' newtestdonereportprint, newtestdonereportdetailprint and reporta, then refills them from the
' form's text boxes and grids before opening a viewer form. All methods reuse the form-level cmd,
' reader and cnt fields, and each query overwrites them. Button1_Click_1 prunes and reloads the
' grid, writes the header and detail print rows and brings up Button6. Button6_Click_1 rebuilds
' the print tables and shows newtestdoneprintform. Button3_Click builds reporta from rows whose
' column 6 flag is set and shows testreportmultireportview.
Imports System.Data.OleDb
Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both setup methods hide Button5 and show Button3 and Button4 whenever a report is loaded for
    ''' editing.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' reportupdatesetup fills this with the test registration number from column 1 of the selected
    ''' DataGridView2 row.
    ''' </summary>
    Friend WithEvents cmbtestregnumber As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button



    ''' <summary>
    ''' Loads the parameter rows for the single test selected in DataGridView2, but only if that
    ''' row's column 6 flag is set; otherwise DataGridView1 is left empty. Any exception, including
    ''' having no current row, is shown in a message box and not passed on.
    ''' </summary>
    Public Sub reportupdatesingletest()
        Try
            
            Button5.Hide()
            Button3.Show()
            Button4.Show()


            ' Entry number and test name come from columns 1 and 3 of the selected row; if nothing
            ' is selected, CurrentRow is Nothing and the Catch below reports the error.
            txtentryno.Text = DataGridView2.CurrentRow.Cells(1).Value
            txttestname.Text = DataGridView2.CurrentRow.Cells(3).Value
            

            ' Either a Boolean True or a numeric 1 counts as selected; any other value, such as 0
            ' or False, takes the Else branch and just clears the grid.
            If (DataGridView2.CurrentRow.Cells(6).Value = True) Or (DataGridView2.CurrentRow.Cells(6).Value = 1) Then
            ' Cleared before refilling so rows from an earlier selection don't pile up.
            DataGridView1.Rows.Clear()

            ' OleDb binds ? placeholders by position, so parameters must be added in the same
            ' order as the ?s; the "@" names are only labels.
            cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? and regno=? order by ascno asc", cnt)
            ' Convert.ToString turns a Nothing or DBNull cell into an empty string, so the query
            ' gets a string instead of a null.
            cmd.Parameters.AddWithValue("@testdonreg", Convert.ToString(DataGridView2.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Rows arrive in ascno order and their values are placed into the grid's columns
                ' by position, so the grid's column layout has to follow the table's column order.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(0), reader(11))

            End While
            reader.Close()

            Else
                DataGridView1.Rows.Clear()

                End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every detail row for the current registration number and patient name, across all
    ''' tests, into DataGridView1. There is no Try here, so exceptions go to the caller,
    ''' Button1_Click_1.
    ''' </summary>
    Public Sub reportupdatesetup()
        Button5.Hide()
        Button3.Show()
        Button4.Show()
        DataGridView1.Rows.Clear()

        
        txttestname.Text = DataGridView2.CurrentRow.Cells(3).Value
        cmbtestregnumber.Text = DataGridView2.CurrentRow.Cells(1).Value

            ' The explicit column list fixes the grid layout: 0 parameter, 1 normalvalue, 2
            ' result, 3 testdonreg, 4 testidno, 5 regno, 6 uppervalue, 7 lowervalue, 8 unitname.
            cmd = New OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=?", cnt)
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            cmd.Parameters.AddWithValue("@patientname", txtpatient.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 9 starts at 0 and column 10 gets a second copy of unitname; the detail
                ' inserts in Button1_Click_1 read the unit from column 10.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))

            End While
            reader.Close()

    End Sub


    ''' <summary>
    ''' Rebuilds the print tables for the current report and opens newtestdoneprintform. The order
    ''' matters: both print tables are emptied, one header row is inserted, then one detail row per
    ''' grid row, and finally reporta is rebuilt from the detail rows just written.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


        
        ' There is no WHERE clause, so the scratch table only ever holds the report being printed.
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()

        
        newtestlistview.DataGridView1.Rows.Clear()


        ' The values are given by position with no column list, so these 29 values must match the
        ' table's column count and order; literals such as 'no any' and '0' fill the columns this
        ' form doesn't supply.
        cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
        cmd.Parameters.AddWithValue("@regno", txtregno.Text)
        ' This handler uses the collection date for date1, date2 and date3; Button1_Click_1 uses
        ' the report date for date1 and date3 instead.
        cmd.Parameters.AddWithValue("@date1", txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("@date2", txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("@refby", txtrefby.Text)
        cmd.Parameters.AddWithValue("@patient", txtpatient.Text)
        cmd.Parameters.AddWithValue("@address", txtaddress.Text)
        cmd.Parameters.AddWithValue("@date3", txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("@age", txtage.Text)
        cmd.Parameters.AddWithValue("@gender", txtgender.Text)
        cmd.ExecuteNonQuery()

        ' One detail row is written per grid row, so an empty grid writes none. Values come from
        ' column 0 (parameter), 1 (normal value), 2 (result), 4 (testidno) and 8 (unit).
        For ab As Integer = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@parameter", Convert.ToString(DataGridView1.Rows(ab).Cells(0).Value))
            cmd.Parameters.AddWithValue("@normalvalue", Convert.ToString(DataGridView1.Rows(ab).Cells(1).Value))
            cmd.Parameters.AddWithValue("@result", Convert.ToString(DataGridView1.Rows(ab).Cells(2).Value))
            cmd.Parameters.AddWithValue("@testdonreg", DataGridView1.CurrentRow.Cells(5).Value)
            cmd.Parameters.AddWithValue("@testidno", DataGridView1.Rows(ab).Cells(4).Value)
            cmd.Parameters.AddWithValue("@unitname", Convert.ToString(DataGridView1.Rows(ab).Cells(8).Value))
            cmd.ExecuteNonQuery()
        Next


        
        ' reporta is emptied before it is regenerated, so rows from an earlier print don't remain.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
     


        ' For each grid row, this reads back the detail rows that match txtregno and that row's
        ' testidno, and writes one reporta row per match. For example, three grid rows sharing one
        ' testidno each find three matches, giving nine reporta rows.
        Try
            For av As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select parameter,normalvalue,result from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("@testdonreg", txtregno.Text)
                cmd.Parameters.AddWithValue("@testidno", DataGridView1.Rows(av).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r6,r7,r8,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@r1", txtpatient.Text)
                    cmd.Parameters.AddWithValue("@r2", txtage.Text)
                    cmd.Parameters.AddWithValue("@r3", txtgender.Text)
                    cmd.Parameters.AddWithValue("@r6", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@r7", txtcollectiondate.Text)
                    cmd.Parameters.AddWithValue("@r8", txtrefby.Text)
                    cmd.Parameters.AddWithValue("@r11", Convert.ToString(DataGridView2.Rows(av).Cells(4).Value))
                    cmd.Parameters.AddWithValue("@r12", Convert.ToString(DataGridView2.Rows(av).Cells(3).Value))
                    cmd.Parameters.AddWithValue("@r13", Convert.ToString(DataGridView2.Rows(av).Cells(5).Value))
                    cmd.Parameters.AddWithValue("@r14", Convert.ToString(reader(0)))
                    cmd.Parameters.AddWithValue("@r16", Convert.ToString(reader(1)))
                    cmd.Parameters.AddWithValue("@r17", Convert.ToString(reader(2)))
                    cmd.ExecuteNonQuery()
                End While
                reader.Close()
            Next

            ' The viewer only opens if every insert succeeded; an exception inside the loop skips
            ' it and shows the message instead.
            newtestdoneprintform.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Builds multi-test report rows in reporta for each DataGridView1 row whose column 6 flag is
    ''' True or 1. Each row combines patient fields from the patientwisetest form, company details
    ''' from companyinfo and the matching rows of newtestdonereportdetailprint, then
    ''' testreportmultireportview is opened.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        
        ' This delete sits outside the Try, so a failure here escapes the handler without a
        ' message box.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        Dim a As Integer
        Try
            ' The company is looked up by the name chosen on the login form. If several rows
            ' match, the last one's values win because the loop overwrites them; if none match,
            ' add1 through mobile1 keep whatever they held before.
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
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


        

        For a = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(a).Cells(6).Value = True Or DataGridView1.Rows(a).Cells(6).Value = 1 Then


                    ' Here the lookup keys come from columns 1 and 2 of the flagged row.
                    cmd = New OleDbCommand("select parameter,normalvalue,result,unitname from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("@testdonreg", DataGridView1.Rows(a).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@testidno", DataGridView1.Rows(a).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@r1", patientwisetest.txtname.Text)
                        cmd.Parameters.AddWithValue("@r2", patientwisetest.txtage.Text)
                        cmd.Parameters.AddWithValue("@r3", patientwisetest.cmbgender.Text)
                        cmd.Parameters.AddWithValue("@r4", patientwisetest.cmbentryno.Text)
                        cmd.Parameters.AddWithValue("@r5", patientwisetest.txtaddress1.Text)
                        cmd.Parameters.AddWithValue("@r6", patientwisetest.cmbregno.Text)
                        cmd.Parameters.AddWithValue("@r7", patientwisetest.datetimepicker1estbooking.Text)
                        cmd.Parameters.AddWithValue("@r8", patientwisetest.cmbrefby.Text)
                        cmd.Parameters.AddWithValue("@r9", login.ComboBox1.Text)
                        ' If(x, "") replaces only Nothing, so a company field that was never set
                        ' goes in as an empty string.
                        cmd.Parameters.AddWithValue("@r10", If(add1, ""))
                        cmd.Parameters.AddWithValue("@r11", Convert.ToString(DataGridView1.Rows(a).Cells(4).Value))
                        cmd.Parameters.AddWithValue("@r12", Convert.ToString(DataGridView1.Rows(a).Cells(4).Value))
                        cmd.Parameters.AddWithValue("@r13", Convert.ToString(DataGridView1.Rows(a).Cells(5).Value))
                        cmd.Parameters.AddWithValue("@r14", Convert.ToString(reader(0)))
                        cmd.Parameters.AddWithValue("@r16", Convert.ToString(reader(1)))
                        cmd.Parameters.AddWithValue("@r17", Convert.ToString(reader(2)))
                        cmd.Parameters.AddWithValue("@r18", If(add2, ""))
                        cmd.Parameters.AddWithValue("@r19", If(email, ""))
                        cmd.Parameters.AddWithValue("@r20", If(website, ""))
                        cmd.Parameters.AddWithValue("@r21", If(regno, ""))
                        cmd.Parameters.AddWithValue("@r22", If(mobile1, ""))
                        ' This indexes patientwisetest's grid with the same row number a, so that
                        ' grid needs at least as many rows as DataGridView1; otherwise the
                        ' exception ends the loop and the viewer is never shown.
                        cmd.Parameters.AddWithValue("@r23", Convert.ToString(patientwisetest.MaskedTextimetime.Rows(a).Cells(9).Value))
                        cmd.Parameters.AddWithValue("@r24", Convert.ToString(reader(3)))
                        cmd.ExecuteNonQuery()
                    End While
                    reader.Close()
                End If
        Next

            testreportmultireportview.Label1.Text = "testreportmulti"
            testreportmultireportview.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Removing a row shifts the rows after it up by one index, so each removal restarts the
        ' scan from row 0 with Continue Do, and Exit Do is reached only after a full pass removes
        ' nothing. Example: if rows 1 and 3 of four qualify, pass one removes row 1, pass two
        ' removes the old row 3 (now index 2), and pass three exits.
        Do
            Dim jj As Integer
            For jj = 0 To DataGridView1.Rows.Count - 1
                ' A row is dropped when its result is a single space or DBNull, unless its column
                ' 8 unit is "0000"; rows with unit "0000" are kept even when the result is empty.
                If DataGridView1.Rows(jj).Cells(2).Value = " " And DataGridView1.Rows(jj).Cells(8).Value <> "0000" Then
                    DataGridView1.Rows.RemoveAt(jj)
                    Continue Do
                ElseIf IsDBNull(DataGridView1.Rows(jj).Cells(2).Value) And DataGridView1.Rows(jj).Cells(8).Value <> "0000" Then
                    DataGridView1.Rows.RemoveAt(jj)
                    Continue Do
                End If
            Next
            Exit Do
        Loop


        ' Besides loading the grid, this also refreshes the test name, cmbtestregnumber and button
        ' visibility from the selected DataGridView2 row.
        reportupdatesetup()

        ' The grid is cleared and the same query run again, so the grid holds a single copy of
        ' each detail row before the print rows are written.
        DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=?", cnt)
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            cmd.Parameters.AddWithValue("@patientname", txtpatient.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))

            End While
            reader.Close()


            ' Both print tables are emptied so that only this patient's report gets written.
            cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            ' The report date goes into date1 and date3, and the collection date into date2.
            cmd.Parameters.AddWithValue("@date1", txtreportdate.Text)
            cmd.Parameters.AddWithValue("@date2", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("@refby", txtrefby.Text)
            cmd.Parameters.AddWithValue("@patient", txtpatient.Text)
            cmd.Parameters.AddWithValue("@address", txtaddress.Text)
            cmd.Parameters.AddWithValue("@date3", txtreportdate.Text)
            cmd.Parameters.AddWithValue("@age", txtage.Text)
            cmd.Parameters.AddWithValue("@gender", txtgender.Text)
            cmd.ExecuteNonQuery()

        ' multical is called once for each settingoption row whose autoboldresult is 1, and these
        ' calls happen before the detail inserts below.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then
                multical()
            End If
        End While
        reader.Close()


        ' The same setting chooses the result column: when it is 1, results come from column 14;
        ' otherwise they come from column 2, the loaded result. The insert loop runs once for each
        ' settingoption row returned.
        cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = 1 Then
                For a As Integer = 0 To DataGridView1.Rows.Count - 1

                        cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@parameter", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                        cmd.Parameters.AddWithValue("@normalvalue", Convert.ToString(DataGridView1.Rows(a).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@result", Convert.ToString(DataGridView1.Rows(a).Cells(14).Value))
                        cmd.Parameters.AddWithValue("@testdonreg", DataGridView1.Rows(a).Cells(3).Value)
                        cmd.Parameters.AddWithValue("@testidno", DataGridView1.Rows(a).Cells(4).Value)
                        ' The unit comes from column 10, the copy of unitname placed there when
                        ' the grid was filled.
                        cmd.Parameters.AddWithValue("@unitname", Convert.ToString(DataGridView1.Rows(a).Cells(10).Value))
                        cmd.ExecuteNonQuery()

                Next
            Else

                For a As Integer = 0 To DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@parameter", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                        cmd.Parameters.AddWithValue("@normalvalue", Convert.ToString(DataGridView1.Rows(a).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@result", Convert.ToString(DataGridView1.Rows(a).Cells(2).Value))
                        cmd.Parameters.AddWithValue("@testdonreg", DataGridView1.Rows(a).Cells(3).Value)
                        cmd.Parameters.AddWithValue("@testidno", DataGridView1.Rows(a).Cells(4).Value)
                        cmd.Parameters.AddWithValue("@unitname", Convert.ToString(DataGridView1.Rows(a).Cells(10).Value))
                        cmd.ExecuteNonQuery()

                Next
            End If
        End While
        reader.Close()
 

        ' For each test row, the group is looked up by the column 3 name and written into columns
        ' 4 and 5; if several rows match, the last one wins, and if none match, the cells are left
        ' unchanged.
        For a As Integer = 0 To DataGridView2.Rows.Count - 1
            cmd = New OleDbCommand("select t.testgroupname,t.testgroupname,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
            cmd.Parameters.AddWithValue("@groupname", Convert.ToString(DataGridView2.Rows(a).Cells(3).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows(a).Cells(4).Value = reader(1)
                DataGridView2.Rows(a).Cells(5).Value = reader(2)
            End While
            reader.Close()
        Next


        ' The grid is emptied after the print tables are written, so from here on the detail data
        ' lives only in newtestdonereportdetailprint.
        DataGridView1.Rows.Clear()

        ' Showing and focusing Button6 while hiding Button1 makes printing the next step.
        Button6.Show()
        Button1.Hide()
        DataGridView2.Show()
        Button6.Select()


    End Sub
End Class
