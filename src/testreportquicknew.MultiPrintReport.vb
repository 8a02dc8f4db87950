' Builds a multi-test lab report and prepares grid rows for printing. multiprintreport empties the
' reporta table and reads the company details, the patient's age unit and, optionally, each test
' group's remarks. It then writes one reporta row per result line of each ticked DataGridView2
' test and opens printshow. multical marks DataGridView1 results against their low and high
' limits. The connection cnt and the cmd and reader fields are reused across these methods, so
' each reader is closed before the next one is opened. The other handlers toggle visibility, tick
' every test, or open editing forms filled from the current grid row.
Imports System.Data.OleDb

Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblusermake As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    Public Sub multiprintreport()
        ' This delete runs before the Try, so an error here reaches the caller instead of the
        ' message box. Clearing the table first means printshow sees only the rows written below.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try
            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' If several companyinfo rows match, the last row's values win. If none match, add1
            ' through mobile1 keep whatever they held before.
            While reader.Read = True
                add1 = reader(1)
                add2 = reader(2)
                email = reader(7)
                website = reader(8)
                regno = reader(9)
                mobile1 = reader(10)
            End While
            reader.Close()

            Dim ds As New DataSet
            Dim sql As String = "select ageyeear from sampleentry where patientregno=?"
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("@patientregno", txtregno.Text)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "sampleentry")
            ' If no sampleentry row matches txtregno, Rows(0) throws and the Catch shows the
            ' message. In that case reporta has already been emptied and nothing is printed.
            txtyearday.Text = ds.Tables(0).Rows(0).Item(0)
            ' DataGridView2 columns used here are: 1 for the done-registration key, 2 for the test
            ' id, 3 for the group, 4 and 5 for header text, and 6 for the print tick.
            For k As Integer = 0 To DataGridView2.Rows.Count - 1
                ' Remarks are looked up per test group. A group with no testremarks row prints no
                ' remarks.
                If chkremarksprintauto.Checked Then
                    ' When chkremarksprintauto is off, this block is skipped and rm1 to rm10 keep
                    ' the values they last held.
                    cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
                    cmd.Parameters.AddWithValue("@testgroup", DataGridView2.Rows(k).Cells(3).Value & "")
                    ' The reset stops one group's remarks from carrying over to the next group.
                    rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = "" : rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""
                    reader = cmd.ExecuteReader
                    While reader.Read = True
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
                ' Column 6 can hold Boolean True, as CheckBox1 sets it, or the number 1, so both
                ' forms count as ticked.
                If (DataGridView2.Rows(k).Cells(6).Value = True) Or (DataGridView2.Rows(k).Cells(6).Value = 1) Then
                    cmd = New OleDb.OleDbCommand("select parameter,normalvalue,result,unitname from newtestdonereportdetailprint where testdonreg=? and testidno=?", cnt)
                    cmd.Parameters.AddWithValue("@testdonreg", DataGridView2.Rows(k).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@testidno", DataGridView2.Rows(k).Cells(2).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Each detail row becomes one reporta row, with the patient and company
                        ' fields repeated on every row. The statement lists 35 columns and
                        ' supplies 35 parameters in the same order. Columns r15 and r27 to r44 are
                        ' not written.
                        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@r1", txtpatient.Text)
                        ' The age unit read into txtyearday earlier is joined to the age, so an
                        ' age of 35 with a unit of Years is stored as "35 Years".
                        cmd.Parameters.AddWithValue("@r2", txtage.Text & " " & txtyearday.Text)
                        cmd.Parameters.AddWithValue("@r3", txtgender.Text)
                        cmd.Parameters.AddWithValue("@r4", txtentryno.Text)
                        cmd.Parameters.AddWithValue("@r5", txtaddress.Text)
                        cmd.Parameters.AddWithValue("@r6", txtregno.Text)
                        cmd.Parameters.AddWithValue("@r7", txtreportdate.Text)
                        cmd.Parameters.AddWithValue("@r8", txtrefby.Text)
                        cmd.Parameters.AddWithValue("@r9", login.ComboBox1.Text)
                        cmd.Parameters.AddWithValue("@r10", add1 & "")
                        cmd.Parameters.AddWithValue("@r11", DataGridView2.Rows(k).Cells(4).Value & "")
                        ' Column 4 is written to both r11 and r12.
                        cmd.Parameters.AddWithValue("@r12", DataGridView2.Rows(k).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@r13", DataGridView2.Rows(k).Cells(5).Value & "")
                        cmd.Parameters.AddWithValue("@r14", reader(0) & "")
                        cmd.Parameters.AddWithValue("@r16", reader(1) & "")
                        cmd.Parameters.AddWithValue("@r17", reader(2) & "")
                        cmd.Parameters.AddWithValue("@r18", add2 & "")
                        cmd.Parameters.AddWithValue("@r19", email & "")
                        cmd.Parameters.AddWithValue("@r20", website & "")
                        cmd.Parameters.AddWithValue("@r21", regno & "")
                        cmd.Parameters.AddWithValue("@r22", mobile1 & "")
                        cmd.Parameters.AddWithValue("@r23", DataGridView2.Rows(k).Cells(2).Value & "")
                        cmd.Parameters.AddWithValue("@r24", reader(3) & "")
                        cmd.Parameters.AddWithValue("@r25", txtcollectiondate.Text)
                        cmd.Parameters.AddWithValue("@r26", lblusermake.Text)
                        cmd.Parameters.AddWithValue("@r45", rm1 & "")
                        cmd.Parameters.AddWithValue("@r46", rm2 & "")
                        cmd.Parameters.AddWithValue("@r47", rm3 & "")
                        cmd.Parameters.AddWithValue("@r48", rm4 & "")
                        cmd.Parameters.AddWithValue("@r49", rm5 & "")
                        cmd.Parameters.AddWithValue("@r50", rm6 & "")
                        cmd.Parameters.AddWithValue("@r51", rm7 & "")
                        cmd.Parameters.AddWithValue("@r52", rm8 & "")
                        cmd.Parameters.AddWithValue("@r53", rm9 & "")
                        cmd.Parameters.AddWithValue("@r54", rm10 & "")
                        cmd.ExecuteNonQuery()
                    End While
                    reader.Close()
                End If
            Next
            ' The mobile number and the message text go to printshow before it is shown.
            printshow.txtmobno.Text = txtpateintmob.Text
            printshow.txtreportname.Text = txtpatient.Text & " ,Age/Gender:" & txtage.Text & "/" & txtgender.Text & " ,Please Collect Report"

            ' The two branches differ only in the label text, which is "testreportmulti2ndcopy"
            ' when CheckBox3 is ticked and "testreportmulti" otherwise.
            If CheckBox3.Checked Then
                printshow.Label1printshow.Text = "testreportmulti2ndcopy"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            Else
                printshow.Label1printshow.Text = "testreportmulti"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        Catch ex As Exception
            ' Closing a reader left open by the failure lets later commands on cnt run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub chkformulaon_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub GroupBox6_Enter(sender As System.Object, e As System.EventArgs)
    End Sub
    Public Sub multical()

        ' A blank format name or "0" stops the method before any grid row is changed.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
            Exit Sub
        End If

first:
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Rows whose result is a single space are removed unless column 8 is "0000". RemoveAt
            ' shifts the later rows up while the For bound stays fixed, so the scan restarts from
            ' row 0 after each removal.
            If DataGridView1.Rows(i).Cells(2).Value = " " And DataGridView1.Rows(i).Cells(8).Value <> "0000" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo first
            End If
        Next
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Column 14 starts as the raw result and is replaced only when the value is out of
            ' range.
            DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(2).Value
            If IsNumeric(Val(DataGridView1.Rows(i).Cells(2).Value)) = True Then
                ' Val reads the leading number of each cell, so a result of "12.5" with limits
                ' "13" and "17" is below 13 and becomes "<b>12.5</b>". Text with no leading number
                ' counts as 0.
                If Val(DataGridView1.Rows(i).Cells(2).Value) < Val(DataGridView1.Rows(i).Cells(6).Value) Or Val(DataGridView1.Rows(i).Cells(2).Value) > Val(DataGridView1.Rows(i).Cells(7).Value) Then
                    DataGridView1.Rows(i).Cells(14).Value = "<b>" & DataGridView1.Rows(i).Cells(2).Value & "</b>"
                Else
                    DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(2).Value
                End If
            End If
            ' Column 11 gets "$" when the result is below the low limit and "#" otherwise. With
            ' limits 13 and 17, a result of 20 and a result of 15 both get "#".
            If Val(DataGridView1.Rows(i).Cells(2).Value) < Val(DataGridView1.Rows(i).Cells(6).Value) Then
                DataGridView1.Rows(i).Cells(11).Value = "$"
            Else
                DataGridView1.Rows(i).Cells(11).Value = "#"
            End If



            ' A result exactly equal to either limit gets a blank flag instead, so 13 with limits
            ' 13 and 17 ends as " ".
            If Val(DataGridView1.Rows(i).Cells(2).Value) = Val(DataGridView1.Rows(i).Cells(6).Value) Then
                DataGridView1.Rows(i).Cells(11).Value = " "
            End If
            If Val(DataGridView1.Rows(i).Cells(2).Value) = Val(DataGridView1.Rows(i).Cells(7).Value) Then
                DataGridView1.Rows(i).Cells(11).Value = " "
            End If
            ' Rows with "0" in column 1 and "0000" in column 8 have their column 0 text wrapped in
            ' <b>. Each call wraps the text again.
            If DataGridView1.Rows(i).Cells(1).Value = "0" And DataGridView1.Rows(i).Cells(8).Value = "0000" Then
                DataGridView1.Rows(i).Cells(0).Value = "<b>" & DataGridView1.Rows(i).Cells(0).Value & "</b>"
            End If
        Next
    End Sub

    Private Sub CheckBox2_CheckedChanged_1(sender As System.Object, e As System.EventArgs)
        ' CheckBox2 shows RichTextBox1 when ticked and hides it when cleared.
        If CheckBox2.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub DataGridView2_KeyDown1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        ' F4 opens testgroupname in update mode, filled from the testgroupname row whose name
        ' matches the current row's group cell. If several rows match, the last one's values
        ' remain.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "Update Group"
            testgroupname.txtgroupname.Text = DataGridView2.CurrentRow.Cells(3).Value
            cmd = New OleDbCommand("select titlename,rateper,printfomatename,id,groupname from testgroupname where groupname=?", cnt)
            cmd.Parameters.AddWithValue("@groupname", DataGridView2.CurrentRow.Cells(3).Value & "")
            reader = cmd.ExecuteReader
            While reader.Read = True
                testgroupname.txttitle.Text = reader(0)
                testgroupname.txtrate.Text = reader(1)
                testgroupname.txtprintformatr.Text = reader(2)
                testgroupname.txtidno.Text = reader(3)
                testgroupname.txtgroupnameselect.Text = reader(4)
            End While
            reader.Close()
        End If
    End Sub

    Private Sub DataGridView2_KeyUp1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        ' Every key release in DataGridView2 calls reportupdatesingletest.
        reportupdatesingletest()
    End Sub

    Private Sub DataGridView2_RowUnshared(sender As System.Object, e As System.Windows.Forms.DataGridViewRowEventArgs)
    End Sub

    Private Sub DataGridView1selecttest_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        ' F4 opens testnameerpedit with the current row's first cell, and Enter calls
        ' findreportopen.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(testnameerpedit)
            testnameerpedit.Show()
            testnameerpedit.TextBox1.Text = DataGridView1selecttest.CurrentRow.Cells(0).Value
        End If
        If e.KeyCode = Keys.Enter Then
            findreportopen()
        End If

    End Sub

    Private Sub cmbformatname_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        ' F3 opens invoicebillformat with its type set to PATHO and its names set to testreport.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(invoicebillformat)
            invoicebillformat.Show()
            invoicebillformat.cmbtype.Text = "PATHO"
            invoicebillformat.ComboBox1.Text = "testreport"
            invoicebillformat.TextBox1.Text = "testreport"
        End If
    End Sub

    Private Sub cmbformatname_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button6_Click_2(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' CheckBox5 is ticked before printing. After multiprintreport returns, Button6 is hidden
        ' and Button1 is shown, even if the print failed.
        CheckBox5.Checked = True
        multiprintreport()
        Button6.Hide()
        Button1.Show()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking or clearing CheckBox1 sets column 6 on every DataGridView2 row, which decides
        ' which tests multiprintreport prints.
        If CheckBox1.Checked = True Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(6).Value = True
            Next
        Else
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(6).Value = False
            Next
        End If
    End Sub
End Class
