' Drives a lab test report form. Clicking a row in the test grid (DataGridView2) fills the result
' grid (DataGridView1result) with newtestdonedetail rows matched by registration number and test
' id. The print buttons copy patient fields, result rows and company details into the staging
' tables newtestdonereportprint, newtestdonereportdetailprint and reporta, then open a viewer
' form. All database work shares the cmd, reader and cnt objects. Each print path starts by
' deleting every row of the staging tables it writes, so only the latest print's rows remain. Cell
' 6 of either grid acts as a selected flag and counts as set when it holds True or 1.
Imports System.Data.OleDb
Imports System.Drawing.Image
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Company letterhead values filled by Button3_Click from companyinfo and written into reporta.
    ''' They hold the last matching row's values, and keep their previous values when no row
    ''' matches.
    ''' </summary>
    Private add1 As String
    Private add2 As String
    Private email As String
    Private website As String
    Private mobile1 As String

    ''' <summary>
    ''' The registration combo can only be used while this radio button is checked, and it takes
    ''' focus as soon as it is enabled.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked Then
            cmbtestregnumber.Enabled = True
            cmbtestregnumber.Select()
        Else
            cmbtestregnumber.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' While advance print is checked, the format combo is locked, and Button3_Click opens the
    ''' multi-report viewer.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkadvanceprinton.CheckedChanged
        If chkadvanceprinton.Checked Then
            cmbformatname.Enabled = False
        Else
            cmbformatname.Enabled = True
        End If
    End Sub

    Private Sub DataGridView2_CellClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub DataGridView2_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Making the booking report an owned form means it is minimized and closed along with this
        ' form.
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    ''' <summary>
    ''' Every cell click reloads the results, so clicking an unselected test clears the result grid.
    ''' </summary>
    Private Sub DataGridView2_CellClick2(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        reportupdatesingletest()
    End Sub

    Private Sub DataGridView2_CellContentClick_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' This only warns about the gender. Execution continues and the results still load.
        If txtgender.Text = "" Or txtgender.Text = "YEAR" Then
            MsgBox("<--- Please Check Patient Gender --->")
            txtgender.Select()

        End If

        chkformulaon.Checked = True
        ' Comparing with both True and 1 accepts a checkbox cell holding either a Boolean or a
        ' number. Or evaluates both comparisons, not just the first.
        If DataGridView2.CurrentRow.Cells(6).Value = True Or DataGridView2.CurrentRow.Cells(6).Value = 1 Then

            reportupdatesingletest()
        Else
            DataGridView1result.Rows.Clear()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Loads the result lines of the current test row. Cell 1 is the registration used as
    ''' testdonreg and cell 2 is the test id, with rows sorted by ascno. Any database or conversion
    ''' error is reported in a message box instead of being raised.
    ''' </summary>
    Public Sub reportupdatesingletest()
        Try

            Button5.Hide()
            Button3.Show()
            Button4.Show()
            txtentryno.Text = DataGridView2.CurrentRow.Cells(1).Value


            txttestname.Text = DataGridView2.CurrentRow.Cells(3).Value
            If DataGridView2.CurrentRow.Cells(6).Value = True Or DataGridView2.CurrentRow.Cells(6).Value = 1 Then
                DataGridView1result.Rows.Clear()
                ' OleDb binds "?" markers by position, so the AddWithValue calls must stay in the
                ' same order as the markers.
                cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? and testidno=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.CurrentRow.Cells(2).Value))
                reader = cmd.ExecuteReader
                While reader.Read

                    ' Grid columns 0 to 9 take reader fields 0 to 9, column 10 repeats field 0,
                    ' and column 11 takes field 11. Column 12 gets the text Delete, columns 13 to
                    ' 15 start empty, and column 16 takes field 13.
                    Me.DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(0), reader(11), "Delete", "", "", "", reader(13))
                End While
                reader.Close()
            Else
                DataGridView1result.Rows.Clear()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every result line for the patient across all tests, matched on registration number and
    ''' patient name, with no sort order. Column 9 is set to 0 and column 10 repeats the unit name.
    ''' </summary>
    Public Sub reportupdatesetup()


        Button5.Hide()
        Button3.Show()
        Button4.Show()
        DataGridView1result.Rows.Clear()
        txttestname.Text = DataGridView2.CurrentRow.Cells(3).Value
        cmbtestregnumber.Text = DataGridView2.CurrentRow.Cells(1).Value
        cmd = New OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=?", cnt)
        ' Val reads only the leading number, so "25A" becomes 25 and an empty box becomes 0.
        cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
        cmd.Parameters.AddWithValue("?", txtpatient.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            Me.DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))
        End While
        reader.Close()

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()
        newtestlistview.DataGridView1.Rows.Clear()

        ' Besides the fixed literals, the ten markers take, in order: entry no, reg no, collection
        ' date twice, referrer, patient, address, collection date, age and gender.
        cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        cmd.Parameters.AddWithValue("?", Val(Me.txtentryno.Text))
        cmd.Parameters.AddWithValue("?", Val(Me.txtregno.Text))
        cmd.Parameters.AddWithValue("?", Me.txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("?", Me.txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("?", Me.txtrefby.Text)
        cmd.Parameters.AddWithValue("?", Me.txtpatient.Text)
        cmd.Parameters.AddWithValue("?", Me.txtaddress.Text)
        cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("?", Me.txtage.Text)
        cmd.Parameters.AddWithValue("?", Me.txtgender.Text)
        cmd.ExecuteNonQuery()
        ' Writes one detail row per result-grid row. Cells 0 to 2 and 8 go in as text, and cells 5
        ' then 4 (in that order) go in as numbers via Val.
        For i = 0 To DataGridView1result.Rows.Count - 1
            cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value()))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(1).Value()))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value()))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1result.Rows(i).Cells(5).Value()))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1result.Rows(i).Cells(4).Value()))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(8).Value()))
            cmd.ExecuteNonQuery()
        Next


        ' reporta is emptied before it is rebuilt from the detail rows written just above.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            For i = 0 To DataGridView2.Rows.Count - 1
                ' Reads back the detail rows for one test per query. For example, with
                ' registration "25" and a test row whose cell 2 holds 7, it selects testdonreg=25
                ' and testidno=7.
                cmd = New OleDbCommand("select parameter,normalvalue,result from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                ' Each test row filters by its own test id in cell 2, while the registration number
                ' is the same for every row.
                cmd.Parameters.AddWithValue("?", Val(DataGridView2.Rows(i).Cells(2).Value()))
                reader = cmd.ExecuteReader
                While reader.Read

                    ' Assigning a new command to cmd does not disturb the open reader, which
                    ' belongs to the earlier command object. Cell 4 of the test row is written to
                    ' both r11 and r13, and cell 3 to r12.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r6,r7,r8,r11,r12,r13,r14,r16,r17) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtpatient.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", txtgender.Text)
                    cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
                    cmd.Parameters.AddWithValue("?", txtrefby.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(reader(0)))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(reader(1)))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(reader(2)))
                    cmd.ExecuteNonQuery()


                End While
                reader.Close()
            Next
            ' The print form opens only after every test row is processed. An exception in the
            ' loop skips it and shows the message instead.
            newtestdoneprintform.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds reporta for the selected result rows with the company letterhead. Patient fields
    ''' come from the patientwisetest form, not from this form's text boxes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try

            ' The company is matched by the name chosen on the login form. If several rows match,
            ' the last one read supplies the fields.
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.add1 = reader(1)
                Me.add2 = reader(2)
                Me.email = reader(7)
                Me.website = reader(8)
                Me.regno = reader(9)
                Me.mobile1 = reader(10)

            End While

            reader.Close()


            For k = 0 To DataGridView1result.Rows.Count - 1
                ' Only result rows whose cell 6 is True or 1 reach the report.
                If DataGridView1result.Rows(k).Cells(6).Value = True Or DataGridView1result.Rows(k).Cells(6).Value = 1 Then

                    cmd = New OleDbCommand("select parameter,normalvalue,result,unitname from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1result.Rows(k).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1result.Rows(k).Cells(2).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read


                        ' Fills 23 columns, leaving r15 unset. r1 to r8 are patient fields and r9
                        ' is the company name. r11 and r12 both take cell 4, and r14, r16 and r17
                        ' take the parameter, normal value and result. r18 to r22 are company
                        ' contacts, and r24 is the unit name.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", patientwisetest.txtname.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.txtage.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.cmbgender.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.cmbentryno.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.txtaddress1.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.cmbregno.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.datetimepicker1estbooking.Text)
                        cmd.Parameters.AddWithValue("?", patientwisetest.cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(add1))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(k).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(k).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(k).Cells(5).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(reader(0)))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(reader(1)))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(reader(2)))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(Me.add2))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(Me.email))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(Me.website))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(Me.regno))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(Me.mobile1))
                        ' Indexes patientwisetest's grid with the result-grid index k. That grid
                        ' therefore needs at least k+1 rows, otherwise the exception lands in the
                        ' catch and stops the loop.
                        cmd.Parameters.AddWithValue("?", Convert.ToString(patientwisetest.MaskedTextimetime.Rows(k).Cells(9).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(reader(3)))
                        cmd.ExecuteNonQuery()


                    End While
                    reader.Close()

                End If
            Next

            ' Without advance print, reporta is still filled but no viewer is opened.
            If chkadvanceprinton.Checked Then

                testreportmultireportview.Label1.Text = "testreportmulti"
                testreportmultireportview.Show()

            End If

        Catch ex As Exception
            ' Closing a reader left open by a failed loop lets the next use of the shared reader
            ' start cleanly.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Turns formula mode off and update mode on before calling multireportsavenext. Afterwards, if
    ''' chktestformopn is checked, it marks every test row selected through cell 6.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        chkformulaon.Checked = False
        chkupdate.Checked = True
        multireportsavenext()
        GroupBox1.Show()
        If chktestformopn.Checked Then
            For i = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(6).Value = True
            Next
        End If

    End Sub


End Class
