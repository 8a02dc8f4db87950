' Saves an edited lab test result grid back to the database and then prepares it for printing.
' Button8_Click drops rows with an empty result, writes each remaining grid row to
' newtestdonedetail and the patient header to newtestdonereport, then asks whether to print.
' printsetup loads optional group remarks and chooses one of three print paths; the default path
' rebuilds the reporta table with one row per grid row, combining company details, patient fields
' and per-parameter method text, before showing a viewer form. The shared cmd, reader and cnt
' objects are reused for every query, so each reader is closed before the next command runs.
Imports System
Imports System.Data.Oledb
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Drawing.Printing
Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtgroupname As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkadvanceprinton As System.Windows.Forms.CheckBox
    Friend WithEvents txttimename As System.Windows.Forms.TextBox
    Friend WithEvents chkremarksprintauto As System.Windows.Forms.CheckBox
    Friend WithEvents txtpateintmob As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Company header values filled from companyinfo by printsetup and copied into every reporta
    ''' row it inserts.
    ''' </summary>
    Dim add1 As String
    Dim add2 As String
    Dim email As String
    Dim website As String
    Dim mobile1 As String
    Dim parameter1 As String
    Dim parameter2 As String
    Dim splreport As String
    Dim methodprint As String
    ''' <summary>
    ''' Up to ten remarks lines for the test group; they keep earlier values when auto remarks
    ''' printing is off, and Nothing is sent as an empty string.
    ''' </summary>
    Dim rm1, rm2, rm3, rm4, rm5, rm6, rm7, rm8, rm9, rm10 As String

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtyearday.Text = " "

        ' An empty grid stops the save entirely; nothing is written and no print prompt appears.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Please Selelct Single Test Name")
        Else
            cmd = New OleDbCommand("select autoboldresult from settingoption ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' calculation1 runs once for each settingoption row whose autoboldresult is 1,
                ' before empty rows are removed.
                If reader(0) = 1 Then
                    calculation1()

                End If
            End While
            reader.Close()


' Label for restarting the scan: removing a row shifts the indexes of the rows after it, so the
' loop starts again from row 0 after each removal and ends only after a full pass removes nothing.
Nt:

            For tjh = 0 To DataGridView1.Rows.Count - 1


                ' A row is dropped when its result cell (2) is a single space or DBNull, unless
                ' its unit cell (8) is "0000"; such rows stay even with no result.
                If DataGridView1.Rows(tjh).Cells(2).Value = " " And DataGridView1.Rows(tjh).Cells(8).Value <> "0000" Then
                    DataGridView1.Rows.RemoveAt(tjh)
                    GoTo Nt
                ElseIf IsDBNull(DataGridView1.Rows(tjh).Cells(2).Value) And DataGridView1.Rows(tjh).Cells(8).Value <> "0000" Then
                    DataGridView1.Rows.RemoveAt(tjh)

                    GoTo Nt
                End If

            Next



            Try

                For z = 0 To DataGridView1.Rows.Count - 1
                    ' OleDb binds ? placeholders by position, so the 16 parameters must be added
                    ' in this order: 13 SET values, then regno, entry number and parameter name
                    ' for the WHERE clause. The grid columns used are 0 parameter, 1 normal value,
                    ' 2 result, 4 test id, 6 upper, 7 lower, 8 unit, 9 ascno and 11 remarks.
                    cmd = New OleDbCommand("update newtestdonedetail set parameter=?,normalvalue=?,result=?,testdonreg=?,testidno=?,regno=?,uppervalue=?,lowervalue=?,unitname=?,ascno=?,parameter2print=?,remarks1=?,patientname=? where regno=? and testdonreg=? and parameter=?", cnt)
                    cmd.Parameters.AddWithValue("@parameter", Convert.ToString(DataGridView1.Rows(z).Cells(0).Value))
                    cmd.Parameters.AddWithValue("@normalvalue", Convert.ToString(DataGridView1.Rows(z).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@result", Convert.ToString(DataGridView1.Rows(z).Cells(2).Value))
                    cmd.Parameters.AddWithValue("@testdonreg", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@testidno", Convert.ToString(DataGridView1.Rows(z).Cells(4).Value))
                    cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                    cmd.Parameters.AddWithValue("@uppervalue", Convert.ToString(DataGridView1.Rows(z).Cells(6).Value))
                    cmd.Parameters.AddWithValue("@lowervalue", Convert.ToString(DataGridView1.Rows(z).Cells(7).Value))
                    cmd.Parameters.AddWithValue("@unitname", Convert.ToString(DataGridView1.Rows(z).Cells(8).Value))
                    cmd.Parameters.AddWithValue("@ascno", Convert.ToString(DataGridView1.Rows(z).Cells(9).Value))
                    cmd.Parameters.AddWithValue("@parameter2print", "0")
                    cmd.Parameters.AddWithValue("@remarks1", Convert.ToString(DataGridView1.Rows(z).Cells(11).Value))
                    cmd.Parameters.AddWithValue("@patientname", txtpatient.Text)
                    cmd.Parameters.AddWithValue("@whereregno", txtregno.Text)
                    cmd.Parameters.AddWithValue("@wheretestdonreg", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@whereparameter", Convert.ToString(DataGridView1.Rows(z).Cells(0).Value))
                    cmd.ExecuteNonQuery()
                Next

                ' The header row is matched by the entry number and also rewritten with it;
                ' remarks is always overwritten with a fixed literal.
                cmd = New OleDbCommand("update newtestdonereport set reportregno=?,customerid=?,datereport=?,reporttime=?,doctorname=?,remarks='not defult remarks save',patientname=?,address1=?,age=?,sex=?,testname=?,idno=? where reportregno=?", cnt)
                cmd.Parameters.AddWithValue("@reportregno", txtentryno.Text)
                cmd.Parameters.AddWithValue("@customerid", txtregno.Text)
                cmd.Parameters.AddWithValue("@datereport", txtcollectiondate.Text)
                cmd.Parameters.AddWithValue("@reporttime", txttimename.Text)
                cmd.Parameters.AddWithValue("@doctorname", txtrefby.Text)
                cmd.Parameters.AddWithValue("@patientname", txtpatient.Text)
                cmd.Parameters.AddWithValue("@address1", txtaddress.Text)
                cmd.Parameters.AddWithValue("@age", txtage.Text)
                cmd.Parameters.AddWithValue("@sex", txtgender.Text)
                cmd.Parameters.AddWithValue("@testname", txttestname.Text)
                cmd.Parameters.AddWithValue("@idno", txtregno.Text)
                cmd.Parameters.AddWithValue("@wherereportregno", txtentryno.Text)
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                ' Any database error is only shown to the user, and the print prompt that follows
                ' still appears.
                MsgBox(ex.Message)
            End Try


            If MsgBox("DO YOU WANT PRINT ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                ' printsetup reads the saved grid state, so it runs only after the updates above;
                ' the multi-report view is closed only when the user chose to print.
                Call printsetup()
                testreportmultireportview.Close()
            End If
        End If
    End Sub
    Sub printsetup()

        If chkremarksprintauto.Checked = True Then
            ' When several testremarks rows match the group, the loop leaves the last row's ten
            ' values in rm1 to rm10.
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("@testgroup", txttestname.Text)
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

        ' Three mutually exclusive paths: the advanced printer form, the built-in "defult" format
        ' that fills reporta here, or testreportprint for any other format name.
        If chkadvanceprinton.Checked = True Then
            pathoprinterp.Label1.Text = "testreport2"
            ' Making pathoprinterp an owned form keeps it above this form and closes it along with
            ' this form.
            Me.AddOwnedForm(pathoprinterp)
            pathoprinterp.Show()
        ElseIf cmbformatname.Text = "defult" Then
            calculation1()
            ' reporta is emptied first so the viewer shows only the rows inserted below for this
            ' report.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For rhg = 0 To DataGridView1.Rows.Count - 1

                ' A unit of "0" is replaced with a single space so no zero unit reaches the
                ' report.
                If DataGridView1.Rows(rhg).Cells(8).Value = "0" Then
                    DataGridView1.Rows(rhg).Cells(8).Value = " "
                End If
                If DataGridView1.Rows(rhg).Cells(8).Value = "0" Then
                    DataGridView1.Rows(rhg).Cells(8).Value = " "
                End If

            Next


            cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
            cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' If several companyinfo rows share the selected name, the last one read supplies the
            ' address, email, website, regno and mobile values.
            While reader.Read
                add1 = reader(1)
                add2 = reader(2)
                email = reader(7)
                website = reader(8)
                regno = reader(9)
                mobile1 = reader(10)
            End While
            reader.Close()

            If DataGridView1.Rows.Count = 0 Then
                ' A blank row is added so the loop below still inserts one reporta row carrying
                ' the company and patient header.
                DataGridView1.Rows.Add()
            End If
            For t = 0 To DataGridView1.Rows.Count - 1

                ' methodprint takes the last matching remarks value. If no row matches, it is
                ' empty for this parameter.
                cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                cmd.Parameters.AddWithValue("@parameter", Convert.ToString(DataGridView1.Rows(t).Cells(0).Value))
                methodprint = ""
                reader = cmd.ExecuteReader
                While reader.Read
                    methodprint = reader(0)
                End While

                reader.Close()

                If IsNumeric(Val(DataGridView1.Rows(t).Cells(2).Value)) Then

                    ' A row with normal value "0" and unit "0000" gets its name wrapped in <b>
                    ' tags in cell 10, which is sent as r19.
                    If DataGridView1.Rows(t).Cells(1).Value = "0" And DataGridView1.Rows(t).Cells(8).Value = "0000" Then
                        DataGridView1.Rows(t).Cells(10).Value = "<b>" & DataGridView1.Rows(t).Cells(0).Value & "</b>"
                    End If
                End If



                ' The 55 columns receive 42 positional parameters plus literals: the first 19
                ' placeholders map to r1 to r14 and r16 to r20, r21 to r32 take the fixed values,
                ' the next 11 placeholders map to r33 to r40, r60, r41 and r42, r43 is 'No
                ' Remarks', and the last 12 map to r44 to r55.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55) values(" & _
                                    "?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & _
                                    "'mob','reg',0,0,0,0,0,0,04,3,02,01," & _
                                    "?,?,?,?,?,?,?,?,?,?,?," & _
                                    "'No Remarks'," & _
                                    "?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' Parameter names are only labels; these Add calls must follow the placeholder
                ' order above, not numeric order.
                cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("@r2", Convert.ToString(add1))
                cmd.Parameters.AddWithValue("@r3", Convert.ToString(add2))
                cmd.Parameters.AddWithValue("@r4", txtentryno.Text)
                cmd.Parameters.AddWithValue("@r5", txtcollectiondate.Text)
                cmd.Parameters.AddWithValue("@r6", txtregno.Text)
                cmd.Parameters.AddWithValue("@r7", txtpatient.Text)
                cmd.Parameters.AddWithValue("@r8", txtaddress.Text)
                cmd.Parameters.AddWithValue("@r9", txtage.Text)
                cmd.Parameters.AddWithValue("@r10", txtgender.Text)
                cmd.Parameters.AddWithValue("@r11", txtrefby.Text)
                cmd.Parameters.AddWithValue("@r12", txttestname.Text)
                cmd.Parameters.AddWithValue("@r13", txtgroupname.Text)
                cmd.Parameters.AddWithValue("@r14", Convert.ToString(DataGridView1.Rows(t).Cells(0).Value))
                cmd.Parameters.AddWithValue("@r16", Convert.ToString(DataGridView1.Rows(t).Cells(2).Value))
                cmd.Parameters.AddWithValue("@r17", Convert.ToString(DataGridView1.Rows(t).Cells(1).Value))
                cmd.Parameters.AddWithValue("@r18", Convert.ToString(DataGridView1.Rows(t).Cells(8).Value))
                cmd.Parameters.AddWithValue("@r19", Convert.ToString(DataGridView1.Rows(t).Cells(10).Value))
                cmd.Parameters.AddWithValue("@r20", Convert.ToString(DataGridView1.Rows(t).Cells(11).Value))
                cmd.Parameters.AddWithValue("@r33", Convert.ToString(email))
                cmd.Parameters.AddWithValue("@r34", Convert.ToString(website))
                cmd.Parameters.AddWithValue("@r35", Convert.ToString(regno))
                cmd.Parameters.AddWithValue("@r36", Convert.ToString(mobile1))
                cmd.Parameters.AddWithValue("@r37", If(parameter1, ""))
                cmd.Parameters.AddWithValue("@r38", If(parameter2, ""))
                cmd.Parameters.AddWithValue("@r39", If(splreport, ""))
                cmd.Parameters.AddWithValue("@r40", Convert.ToString(DataGridView1.Rows(t).Cells(14).Value))
                ' A null ascno cell is stored as DBNull instead of being converted to an empty
                ' string like the other cells.
                cmd.Parameters.AddWithValue("@r60", If(DataGridView1.Rows(t).Cells(9).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@r41", Convert.ToString(DataGridView1.Rows(t).Cells(6).Value))
                cmd.Parameters.AddWithValue("@r42", Convert.ToString(DataGridView1.Rows(t).Cells(7).Value))
                cmd.Parameters.AddWithValue("@r44", Convert.ToString(methodprint))
                cmd.Parameters.AddWithValue("@r45", txtpateintmob.Text)
                cmd.Parameters.AddWithValue("@r46", If(rm1, ""))
                cmd.Parameters.AddWithValue("@r47", If(rm2, ""))
                cmd.Parameters.AddWithValue("@r48", If(rm3, ""))
                cmd.Parameters.AddWithValue("@r49", If(rm4, ""))
                cmd.Parameters.AddWithValue("@r50", If(rm5, ""))
                cmd.Parameters.AddWithValue("@r51", If(rm6, ""))
                cmd.Parameters.AddWithValue("@r52", If(rm7, ""))
                cmd.Parameters.AddWithValue("@r53", If(rm8, ""))
                cmd.Parameters.AddWithValue("@r54", If(rm9, ""))
                cmd.Parameters.AddWithValue("@r55", If(rm10, ""))

                cmd.ExecuteNonQuery()
            Next
            ' The viewer is shown only after every reporta row has been inserted, so it sees the
            ' complete set.
            Me.AddOwnedForm(testdonereportshortview1)
            testdonereportshortview1.Show()

        Else
            testreportprint()
        End If

    End Sub


End Class
