' Builds and prints a single test report, loads a saved report for editing, fills the result grid
' from test definitions by gender, and deletes a saved report. All database work goes through the
' shared connection.cmd and connection.reader on connection.cnt, and each reader is closed before
' the next command runs. cmbtestregnumber_SelectedIndexChanged or ComboBox1_SelectedIndexChanged
' fills DataGridView1result. testreportprint then turns every grid row, together with company and
' remark data, into a row of the table reporta before it opens printshow. Company and remark
' values live in form-level fields such as add1 and rm1, so a field that is not reloaded keeps
' what an earlier call left in it.
Imports System.Data.OleDb

Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds reporta from scratch and then opens printshow on it. The delete has no filter, so
    ''' when printshow appears, reporta holds only this report's rows.
    ''' </summary>
    Sub testreportprint()
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        ' Blanks a result cell that holds exactly "0" so it prints as a space. A value such as
        ' "0000" does not equal "0" and is left alone, which the heading test further down relies
        ' on.
        For i = 0 To DataGridView1result.Rows.Count - 1
            If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                DataGridView1result.Rows(i).Cells(8).Value = " "
            End If
            If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                DataGridView1result.Rows(i).Cells(8).Value = " "
            End If
        Next
        ' Reads the details of the company chosen at login. If several rows match, the last one
        ' wins; if none match, add1 through mobile1 keep whatever they held before.
        connection.cmd = New OleDbCommand("select * from companyinfo where companyname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read()
            add1 = connection.reader(1)
            add2 = connection.reader(2)
            email = connection.reader(7)
            website = connection.reader(8)
            regno = connection.reader(9)
            mobile1 = connection.reader(10)
        End While
        connection.reader.Close()
        ' Remarks rm1 to rm10 are reloaded only when automatic remark printing is checked.
        ' Otherwise the insert sends whatever those fields already hold.
        If chkremarksprintauto.Checked = True Then
            connection.cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txttestname.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                rm1 = connection.reader(0)
                rm2 = connection.reader(1)
                rm3 = connection.reader(2)
                rm4 = connection.reader(3)
                rm5 = connection.reader(4)
                rm6 = connection.reader(5)
                rm7 = connection.reader(6)
                rm8 = connection.reader(7)
                rm9 = connection.reader(8)
                rm10 = connection.reader(9)
            End While
            connection.reader.Close()
        End If

        ' An empty grid gets one blank row, so the loop still writes one reporta row and the
        ' header fields still reach the printout.
        If DataGridView1result.Rows.Count = 0 Then
            DataGridView1result.Rows.Add()
        End If
        For r = 0 To DataGridView1result.Rows.Count - 1
            ' methodprint is reset per row. A parameter with no testnamedetail row prints no
            ' remarks.
            connection.cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(0).Value & "")
            methodprint = ""
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                methodprint = connection.reader(0)
            End While
            connection.reader.Close()


            ' Cell 10 is the printed parameter name. A row with "0" in cell 1 and "0000" in cell 8
            ' has its name wrapped in bold tags; for example, a row named X with those values
            ' stores "<b>X</b>".
            DataGridView1result.Rows(r).Cells(10).Value = DataGridView1result.Rows(r).Cells(0).Value
            If DataGridView1result.Rows(r).Cells(1).Value = "0" And DataGridView1result.Rows(r).Cells(8).Value = "0000" Then
                DataGridView1result.Rows(r).Cells(10).Value = "<b>" & DataGridView1result.Rows(r).Cells(0).Value & "</b>"

            End If
            ' The statement names 54 columns. In order, 19 placeholders fill r1 to r14 and r16 to
            ' r20, and twelve literals fill r21 to r32. Next, 11 placeholders fill r33 to r40,
            ' r60, r41 and r42, the literal 'No Remarks' fills r43, and 11 placeholders fill r44
            ' to r54. OLE DB matches ? by position only, so the AddWithValue calls below must stay
            ' in exactly this order.
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("?", add1 & "")
            connection.cmd.Parameters.AddWithValue("?", add2 & "")
            connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtpatient.Text)
            connection.cmd.Parameters.AddWithValue("?", txtaddress.Text)
            connection.cmd.Parameters.AddWithValue("?", txtage.Text & " " & txtyearday.Text)
            connection.cmd.Parameters.AddWithValue("?", txtgender.Text)
            connection.cmd.Parameters.AddWithValue("?", txtrefby.Text)
            connection.cmd.Parameters.AddWithValue("?", txttestname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtgroupname.Text)
            ' Grid cells 0, 14, 1, 8, 10 and 11 go to r14, r16, r17, r18, r19 and r20. Appending
            ' an empty string turns an empty cell (Nothing) into "".
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(0).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(14).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(1).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(8).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(10).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(11).Value & "")
            ' From here the values go to r33 onward: the company contact fields to r33–r36, then
            ' parameter1, parameter2 and splreport to r37–r39, and cell 14 again to r40.
            connection.cmd.Parameters.AddWithValue("?", email & "")
            connection.cmd.Parameters.AddWithValue("?", website & "")
            connection.cmd.Parameters.AddWithValue("?", regno & "")
            connection.cmd.Parameters.AddWithValue("?", mobile1 & "")
            connection.cmd.Parameters.AddWithValue("?", parameter1 & "")
            connection.cmd.Parameters.AddWithValue("?", parameter2 & "")
            connection.cmd.Parameters.AddWithValue("?", splreport & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(14).Value & "")
            ' r60 gets cell 9 as it is, or DBNull when the cell is Nothing, unlike the
            ' neighbouring values, which become empty strings.
            connection.cmd.Parameters.AddWithValue("?", If(DataGridView1result.Rows(r).Cells(9).Value, DBNull.Value))
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(6).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(7).Value & "")
            ' methodprint fills r44, and the ten remarks fill r45 to r54.
            connection.cmd.Parameters.AddWithValue("?", methodprint & "")
            connection.cmd.Parameters.AddWithValue("?", rm1 & "")
            connection.cmd.Parameters.AddWithValue("?", rm2 & "")
            connection.cmd.Parameters.AddWithValue("?", rm3 & "")
            connection.cmd.Parameters.AddWithValue("?", rm4 & "")
            connection.cmd.Parameters.AddWithValue("?", rm5 & "")
            connection.cmd.Parameters.AddWithValue("?", rm6 & "")
            connection.cmd.Parameters.AddWithValue("?", rm7 & "")
            connection.cmd.Parameters.AddWithValue("?", rm8 & "")
            connection.cmd.Parameters.AddWithValue("?", rm9 & "")
            connection.cmd.Parameters.AddWithValue("?", rm10 & "")
            connection.cmd.ExecuteNonQuery()

        Next
        ' printshow is shown only after every reporta row is inserted, and it becomes a form owned
        ' by this one.
        printshow.txtmobno.Text = txtpateintmob.Text
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Shows or hides GroupBox2 and GroupBox5 together to match CheckBox4.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            GroupBox2.Show()
            GroupBox5.Show()

        Else
            GroupBox2.Hide()
            GroupBox5.Hide()
        End If
    End Sub

    Private Sub txtrefby_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrefby.TextChanged

    End Sub

    ''' <summary>
    ''' Loads a saved report for editing, but only while chkupdate is checked. It swaps Button5 for
    ''' Button3 and Button4, so the delete in Button4_Click acts on the report loaded here.
    ''' </summary>
    Private Sub cmbtestregnumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestregnumber.SelectedIndexChanged
        If chkupdate.Checked = True Then
            Button5.Hide()
            Button3.Show()
            Button4.Show()

            Try

                ' Header fields are reset first so that a failed lookup does not leave the
                ' previous report's values on screen.
                txtentryno.Text = 0
                txtcollectiondate.Text = " "

                txtrefby.Text = " "
                txtpatient.Text = " "
                txtaddress.Text = " "
                txtage.Text = 0
                txtgender.Text = " "
                txtregno.Text = 0
                txttestname.Text = " "
                txtregno.Text = 0
                Dim ds As New DataSet
                Dim str As String
                Dim myadapter As OleDbDataAdapter


                str = "select * from newtestdonereport where reportregno=?"
                myadapter = New OleDbDataAdapter(str, connection.cnt)
                myadapter.SelectCommand.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                Dim custcb As OleDbCommandBuilder = New OleDbCommandBuilder(myadapter)
                ' Rows(0) below throws when no saved report matches. The Catch then shows the
                ' message, with txtentryno already set and the other fields at their reset values.
                myadapter.Fill(ds, "newtestdonereport")

                txtentryno.Text = cmbtestregnumber.Text

                txtcollectiondate.Text = ds.Tables(0).Rows(0).Item(2)
                txtrefby.Text = ds.Tables(0).Rows(0).Item(4)
                txtpatient.Text = ds.Tables(0).Rows(0).Item(6)
                txtaddress.Text = ds.Tables(0).Rows(0).Item(7)
                txtage.Text = ds.Tables(0).Rows(0).Item(13)
                txtgender.Text = ds.Tables(0).Rows(0).Item(14)
                ' txtregno briefly holds item 21, which is used as patientregno in the sampleentry
                ' query. It is then replaced with item 1, and that later value is what the
                ' zero-parameter check uses as testidno.
                txtregno.Text = ds.Tables(0).Rows(0).Item(21)
                txttestname.Text = ds.Tables(0).Rows(0).Item(20)
                ' Report and collection dates from sampleentry override the collection date taken
                ' from the saved report; if several rows match, the last one wins.
                connection.cmd = New OleDbCommand("select reportdate,receivedate from sampleentry where patientregno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
                connection.reader = connection.cmd.ExecuteReader()

                While connection.reader.Read()
                    txtreportdate.Text = connection.reader(0)
                    txtcollectiondate.Text = connection.reader(1)
                End While
                connection.reader.Close()

                txtregno.Text = ds.Tables(0).Rows(0).Item(1)
                DataGridView1result.Rows.Clear()
                ' Detail rows refill the grid in ascno order. Column 10 is given reader(0) again,
                ' the same value as column 0, so it starts as the plain parameter name.
                connection.cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? order by ascno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                connection.reader = connection.cmd.ExecuteReader()

                While connection.reader.Read()

                    DataGridView1result.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(0), connection.reader(11))
                End While
                connection.reader.Close()
                ' Cell 13 is a 0/1 flag. It is 1 when testnamezeropara has a row for this test and
                ' parameter whose first column is not null, and 0 otherwise; with several rows,
                ' the last one decides.
                For r = 0 To DataGridView1result.Rows.Count - 1

                    DataGridView1result.Rows(r).Cells(13).Value = 0
                    connection.cmd = New OleDbCommand("select * from testnamezeropara where testidno=? and parametername=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                    connection.cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(r).Cells(0).Value & "")
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        If IsDBNull(connection.reader(0)) Then
                            DataGridView1result.Rows(r).Cells(13).Value = 0
                        Else
                            DataGridView1result.Rows(r).Cells(13).Value = 1
                        End If
                    End While
                    connection.reader.Close()
                Next

                DataGridView1selecttest.Rows.Clear()

                ' A format name of "0" falls back to "testreport".
                If cmbformatname.Text = "0" Then
                    cmbformatname.Text = "testreport"
                End If
            Catch ex As Exception
                ' The reader is shared, so it is closed here if an error left it open; an open
                ' reader on connection.cnt would stop the next command on it from running.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refills the result grid with the parameter rows of the test chosen in ComboBox1. The gender
    ''' text picks which reader columns go into cells 1, 6 and 7: 6/7/8 for Male, 9/10/11 for
    ''' Female, 12/13/14 for Child Male and 15/16/17 for Child Female. Any other gender text leaves
    ''' the grid empty.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        DataGridView1result.Rows.Clear()
        If txtgender.Text = "Male" Then

            connection.cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            connection.reader = connection.cmd.ExecuteReader()
            ' Cell 4 comes from the current row of DataGridView1selecttest, which must exist or
            ' reading its cell throws. For Male, cells 9 and 10 take reader(1) and reader(2) and
            ' cell 11 is "@"; the other genders put reader(6), reader(7) and reader(8) there.
            While connection.reader.Read()
                DataGridView1result.Rows.Add(connection.reader(3), connection.reader(6), connection.reader(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, connection.reader(7), connection.reader(8), connection.reader(4), connection.reader(1), connection.reader(2), "@")
            End While
            connection.reader.Close()

        End If


        If txtgender.Text = "Female" Then

            connection.cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read()
                DataGridView1result.Rows.Add(connection.reader(3), connection.reader(9), connection.reader(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, connection.reader(10), connection.reader(11), connection.reader(4), connection.reader(6), connection.reader(7), connection.reader(8))
            End While
            connection.reader.Close()

        End If

        If txtgender.Text = "Child Male" Then

            connection.cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read()
                DataGridView1result.Rows.Add(connection.reader(3), connection.reader(12), connection.reader(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, connection.reader(13), connection.reader(14), connection.reader(4), connection.reader(6), connection.reader(7), connection.reader(8))
            End While
            connection.reader.Close()

        End If

        If txtgender.Text = "Child Female" Then

            connection.cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read()
                DataGridView1result.Rows.Add(connection.reader(3), connection.reader(15), connection.reader(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, connection.reader(16), connection.reader(17), connection.reader(4), connection.reader(6), connection.reader(7), connection.reader(8))
            End While
            connection.reader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded report header by entry number and its detail rows by registration number,
    ''' patient name and entry number, then logs the deletion in userwork. The three commands run
    ''' separately and there is no confirmation prompt, so an error after the first delete leaves
    ''' that delete done.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        connection.cmd = New OleDbCommand("delete from newtestdonereport where reportregno=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
        connection.cmd.ExecuteNonQuery()
        connection.cmd = New OleDbCommand("delete from newtestdonedetail where regno=? and patientname=? and testdonreg=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
        connection.cmd.Parameters.AddWithValue("?", txtpatient.Text)
        connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
        connection.cmd.ExecuteNonQuery()

        ' The userwork row holds, in order: the markers 'TEST_REPORT' and 'DELETE', txtregno, the
        ' collection date, txtregno again, the patient, a literal 0, the user and time labels, and
        ' today's date written into the SQL as dd/MM/yyyy text.
        connection.cmd = New OleDbCommand("insert into userwork values('TEST_REPORT','DELETE',?,?,?,?," & 0 & ",?,?,'" & Now.Date.ToString("dd/MM/yyyy") & "' )", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
        connection.cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
        connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
        connection.cmd.Parameters.AddWithValue("?", txtpatient.Text)
        connection.cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
        connection.cmd.Parameters.AddWithValue("?", lanviniapathoerp.lbltime.Text)
        connection.cmd.ExecuteNonQuery()
        DataGridView1result.Rows.Clear()
        MsgBox("<--- Success Delete --->")
    End Sub

End Class
