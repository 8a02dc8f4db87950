' Prepares a patient's lab results for printing by loading company details and optional per-test
' remarks, rewriting the staging table reporta with one row per row of DataGridView1result, and
' then opening a preview form. printsetup chooses the path: the advance-print form, the
' "testreportmulti" path that runs calculation1 first, or testreportprint for any other format.
' calculation1 writes grid cells 14 (result text, bolded when out of range) and 11 (a flag), which
' the inserts later copy into reporta. All methods share the form-level cnt, cmd and reader, the
' company fields add1 to mobile1, rm1 to rm10 and methodprint. Each reader is closed before the
' next command runs on cnt, and reporta is emptied and refilled before any preview opens.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Transactions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports WebCam_Capture
Imports softwizserialno.serialnumberverification
Imports Microsoft.Office.Interop
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports GenCode128
Imports System.Drawing.Imaging
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports CrystalDecisions.Web
Imports QRCoder
Imports KeepAutomation.Barcode.Crystal
Imports System.Environment

Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Entry point for printing. Remarks for the test group are loaded first, when the checkbox is
    ''' set, so rm1-rm10 hold them before either insert path reads them.
    ''' </summary>
    Public Sub printsetup()
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            ' If several rows match, the last one's remarks are kept. With no match, rm1-rm10 are
            ' left empty.
            rm1 = "" : rm2 = "" : rm3 = "" : rm4 = "" : rm5 = ""
            rm6 = "" : rm7 = "" : rm8 = "" : rm9 = "" : rm10 = ""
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

        ' The advance path only passes "testreport2" through pathoprinterp's label and shows that
        ' form. It writes no rows to reporta here.
        If chkadvanceprinton.Checked = True Then
            pathoprinterp.Label1.Text = "testreport2"
            Me.AddOwnedForm(pathoprinterp)
            pathoprinterp.Show()
        Else
            ' Only the exact format name "testreportmulti" takes this path. Any other name,
            ' including an empty one, goes to testreportprint.
            If cmbformatname.Text = "testreportmulti" Then
                ' The format name here is known to be "testreportmulti", so calculation1's
                ' empty-format check cannot stop it. It fills cells 14 and 11, which the insert
                ' below reads.
                calculation1()
                ' reporta is cleared so the preview shows only this patient's rows.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' A result-unit cell holding "0" is replaced by a space so that it prints blank.
                For i = 0 To DataGridView1result.Rows.Count - 1
                    If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                        DataGridView1result.Rows(i).Cells(8).Value = " "
                    End If
                    If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                        DataGridView1result.Rows(i).Cells(8).Value = " "
                    End If
                Next


                ' Company details are taken by column position (1, 2, 7, 8, 9, 10) from the
                ' companyinfo row named at login. If several rows match, the last one wins.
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

                ' For each grid row, the method remark is looked up by parameter name, a possible
                ' heading is bolded, and one reporta row is inserted.
                For j = 0 To DataGridView1result.Rows.Count - 1
                    cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    ' If several rows match, the last one wins. With no match, methodprint is left
                    ' empty.
                    methodprint = ""
                    While reader.Read
                        methodprint = reader(0)
                    End While
                    reader.Close()

                    If IsNumeric(Val(DataGridView1result.Rows(j).Cells(2).Value)) Then
                        ' A row whose cell 1 is "0" and cell 8 is "0000" is treated as a heading,
                        ' and its name in cell 10 is wrapped in bold tags.
                        If DataGridView1result.Rows(j).Cells(1).Value = "0" And DataGridView1result.Rows(j).Cells(8).Value = "0000" Then
                            DataGridView1result.Rows(j).Cells(10).Value = "<b>" & DataGridView1result.Rows(j).Cells(0).Value & "</b>"
                        End If
                    End If
                    ' OleDb binds "?" by position. The 42 reportvalues fill r1-r14 and r16-r20,
                    ' then r33-r40, r60, r41 and r42, then r44-r55, in that order, while literals
                    ' fill r21-r32 and r43. For example email goes to r33, methodprint to r44 and
                    ' rm10 to r55. Adding a column means keeping both lists aligned.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55) values(?,?,?, ?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'mob','reg',0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    Dim reportvalues() As Object = {homepage.Labelcompany.Text, add1, add2, cmbsampleentryno.Text, datetimepicker1estbooking.Text, cmbregno.Text, txtpatientname.Text, txtnameoftest.Text, txtage.Text, cmbgender.Text, cmbrefby.Text, txttestname.Text, txtgroupname.Text, _
                        DataGridView1result.Rows(j).Cells(0).Value, DataGridView1result.Rows(j).Cells(2).Value, DataGridView1result.Rows(j).Cells(1).Value, DataGridView1result.Rows(j).Cells(8).Value, DataGridView1result.Rows(j).Cells(10).Value, DataGridView1result.Rows(j).Cells(11).Value, _
                        email, website, regno, mobile1, parameter1, parameter2, splreport, _
                        DataGridView1result.Rows(j).Cells(14).Value, DataGridView1result.Rows(j).Cells(9).Value, DataGridView1result.Rows(j).Cells(6).Value, DataGridView1result.Rows(j).Cells(7).Value, _
                        methodprint, txtmobileno.Text, rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10}
                    For Each reportvalue As Object In reportvalues
                        ' Each value is passed as text; a cell holding Nothing becomes an empty
                        ' string.
                        cmd.Parameters.AddWithValue("?", "" & reportvalue)
                    Next
                    cmd.ExecuteNonQuery()
                Next
                ' The preview opens only after every row has been inserted.
                Me.AddOwnedForm(testdonereportshortview1)
                testdonereportshortview1.Show()
            Else
                Call testreportprint()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills reporta like the multi path but does not run calculation1, so cells 14 and 11 are used
    ''' as they stand. The age is sent with its cmbyear unit, and the mobile number goes to
    ''' printshow instead of a column.
    ''' </summary>
    Public Sub testreportprint()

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

        ' rm1-rm10 are not reset here, so with no matching row they keep whatever values they
        ' already held. When called from printsetup with this box checked, they were just loaded
        ' there.
        If chkremarksprintauto.Checked = True Then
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
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j = 0 To DataGridView1result.Rows.Count - 1
            cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(j).Cells(0).Value)
            methodprint = ""
            reader = cmd.ExecuteReader
            While reader.Read
                methodprint = reader(0)
            End While
            reader.Close()

            ' Cell 10 is first reset to the plain parameter name, so bolding is decided afresh on
            ' every run.
            DataGridView1result.Rows(j).Cells(10).Value = DataGridView1result.Rows(j).Cells(0).Value
            If DataGridView1result.Rows(j).Cells(1).Value = "0" And DataGridView1result.Rows(j).Cells(8).Value = "0000" Then
                DataGridView1result.Rows(j).Cells(10).Value = "<b>" & DataGridView1result.Rows(j).Cells(0).Value & "</b>"
            End If

            ' Here the 41 values fill r1-r14 and r16-r20, r33-r40, r60, r41 and r42, then r44-r54,
            ' with methodprint in r44 and rm1-rm10 in r45-r54. Literals fill r21-r32 and r43.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?, ?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?)", cnt)
            Dim reportvalues() As Object = {homepage.Labelcompany.Text, add1, add2, cmbsampleentryno.Text, datetimepicker1estbooking.Text, cmbregno.Text, txtpatientname.Text, txtnameoftest.Text, txtage.Text & " " & cmbyear.Text, cmbgender.Text, cmbrefby.Text, txttestname.Text, txtgroupname.Text, _
                DataGridView1result.Rows(j).Cells(0).Value, DataGridView1result.Rows(j).Cells(2).Value, DataGridView1result.Rows(j).Cells(1).Value, DataGridView1result.Rows(j).Cells(8).Value, DataGridView1result.Rows(j).Cells(10).Value, DataGridView1result.Rows(j).Cells(11).Value, _
                email, website, regno, mobile1, parameter1, parameter2, splreport, _
                DataGridView1result.Rows(j).Cells(14).Value, DataGridView1result.Rows(j).Cells(9).Value, DataGridView1result.Rows(j).Cells(6).Value, DataGridView1result.Rows(j).Cells(7).Value, _
                methodprint, rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10}
            For Each reportvalue As Object In reportvalues
                cmd.Parameters.AddWithValue("?", "" & reportvalue)
            Next
            cmd.ExecuteNonQuery()
        Next
        ' printshow receives the mobile number and the format name through its controls before it
        ' is shown.
        printshow.txtmobno.Text = txtmobileno.Text
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)

        printshow.Show()
    End Sub

    ''' <summary>
    ''' Sets each row's display result in cell 14 and its flag in cell 11. With a range of 3.5-5.0
    ''' in cells 6 and 7: 3.2 gets "$", 4.2 and 6.1 get "#", and 3.5 or 5.0 get a blank.
    ''' </summary>
    Public Sub calculation1()
        ' Returns before any cell is changed when no format is chosen.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
            Exit Sub
        End If
        For i = 0 To DataGridView1result.Rows.Count - 1
            ' Cell 14 starts as the raw result, so a text result keeps its value unbolded.
            DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value

            If IsNumeric(DataGridView1result.Rows(i).Cells(2).Value) Then
                ' Only a numeric result is compared; text is left plain. With range
                ' 3.5-5.0, 4.2 stays plain and 6.1 becomes "<b>6.1</b>".
                If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Or _
                    Val(DataGridView1result.Rows(i).Cells(2).Value) > Val(DataGridView1result.Rows(i).Cells(7).Value) Then
                    DataGridView1result.Rows(i).Cells(14).Value = "<b>" & DataGridView1result.Rows(i).Cells(2).Value & "</b>"
                Else
                    DataGridView1result.Rows(i).Cells(14).Value = DataGridView1result.Rows(i).Cells(2).Value


                End If
            End If
            ' The flag uses Val on every row, so a text result counts as 0. For example "Positive"
            ' against a low limit of 3.5 gets "$".
            If Val(DataGridView1result.Rows(i).Cells(2).Value) < Val(DataGridView1result.Rows(i).Cells(6).Value) Then
                DataGridView1result.Rows(i).Cells(11).Value = "$"
            Else : DataGridView1result.Rows(i).Cells(11).Value = "#"
            End If
            If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(6).Value) Then
                DataGridView1result.Rows(i).Cells(11).Value = " "
            End If
            If Val(DataGridView1result.Rows(i).Cells(2).Value) = Val(DataGridView1result.Rows(i).Cells(7).Value) Then
                DataGridView1result.Rows(i).Cells(11).Value = " "
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the selected-test grid only while the box is checked.
    ''' </summary>
    Private Sub chkselectprint_CheckedChanged(sender As Object, e As EventArgs) Handles chkselectprint.CheckedChanged
        If chkselectprint.Checked = True Then
            DataGridView2selectedtest.Show()
        Else : DataGridView2selectedtest.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Saves, then prints, and only after both clears the four grids, so those two calls still have
    ''' the entered rows and the next entry starts empty.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        multireportsavenext()
        Call finalprinttest()
        DataGridView1result.Rows.Clear()
        DataGridView1group.Rows.Clear()
        DataGridView1confirmtest.Rows.Clear()
        DataGridView2selectedtest.Rows.Clear()
    End Sub


End Class
