' Compares lab results in the grid with their reference ranges and builds a printable report from
' them. printsetup drives the flow. It may first load ten remark lines. It then does one of three
' things: hands off to the printer form, runs calculation1 and writes one reporta row per grid row
' before opening the short view form, or calls testreportprint for any other format. Class fields
' carry state between the steps: cmd, reader, the open connection cnt, rm1–rm10, the company
' fields and methodprint. calculation1 has to finish before the inserts, because they read the
' cells it sets.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop

Partial Public Class pathotestreporterp
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Cell 14 gets the result, wrapped in &lt;b&gt; when it lies outside the low (cell 6) to high
    ''' (cell 7) range. Cell 11 gets "$" below the low bound and "#" otherwise. For example, with
    ''' low 4 and high 10: 3 gives "&lt;b&gt;3&lt;/b&gt;" and "$", 12 gives "&lt;b&gt;12&lt;/b&gt;"
    ''' and "#", 7 gives "7" and "#", and 10 gives "10" and a blank flag. Text that Val reads as 0,
    ''' such as "Nil", is left plain and never flagged "$"; "12.5 mg" is compared as 12.5.
    ''' </summary>
    Public Sub calculation1()
        Dim linecount, currect As Integer
        ' A format name of "0" or empty stops here and changes no cell, so cells 11 and 14 keep
        ' whatever they held before.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()

        Else
            linecount = 0
            For linecount = 0 To DataGridView1.Rows.Count - 1
            Next linecount
            ' Cell 14 is reset to the raw result from cell 2 first, so running this twice never
            ' wraps a value in <b> twice.
            For currect = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(currect).Cells(14).Value = DataGridView1.Rows(currect).Cells(2).Value
                ' A result is read as a number when it is one, or when Val finds a number at its start
                ' ("12.5 mg"); text such as "Nil" is not.
                Dim numeric As Boolean = IsNumeric(DataGridView1.Rows(currect).Cells(2).Value) Or Val("" & DataGridView1.Rows(currect).Cells(2).Value) <> 0
                If numeric Then
                    If Val(DataGridView1.Rows(currect).Cells(2).Value) < Val(DataGridView1.Rows(currect).Cells(6).Value) Or Val(DataGridView1.Rows(currect).Cells(2).Value) > Val(DataGridView1.Rows(currect).Cells(7).Value) Then
                        DataGridView1.Rows(currect).Cells(14).Value = "<b>" & DataGridView1.Rows(currect).Cells(2).Value & "</b>"
                    Else
                        DataGridView1.Rows(currect).Cells(14).Value = DataGridView1.Rows(currect).Cells(2).Value
                    End If
                End If
                If numeric AndAlso Val(DataGridView1.Rows(currect).Cells(2).Value) < Val(DataGridView1.Rows(currect).Cells(6).Value) Then DataGridView1.Rows(currect).Cells(11).Value = "$" Else DataGridView1.Rows(currect).Cells(11).Value = "#"
                ' These equality checks run last and also apply to text results. "Nil" against a
                ' low bound that Val reads as 0, such as empty text, compares 0 = 0 and gets a
                ' blank flag instead of "#". A result of 4 with the range 4–10 is also blanked.
                If Val(DataGridView1.Rows(currect).Cells(2).Value) = Val(DataGridView1.Rows(currect).Cells(6).Value) Then DataGridView1.Rows(currect).Cells(11).Value = " "
                If Val(DataGridView1.Rows(currect).Cells(2).Value) = Val(DataGridView1.Rows(currect).Cells(7).Value) Then DataGridView1.Rows(currect).Cells(11).Value = " "
            Next
        End If
    End Sub

    Public Sub printsetup()
        Dim linecount, currect As Integer
        ' Remarks come from the testremarks row whose testgroup equals the test name, and with
        ' several matching rows the last one wins. If no row matches, or the box is unchecked,
        ' rm1–rm10 keep their earlier values, and those still go into every inserted row.
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader()
            Do While reader.Read
                rm1 = reader.Item(0)
                rm2 = reader.Item(1)
                rm3 = reader.Item(2)
                rm4 = reader.Item(3)
                rm5 = reader.Item(4)
                rm6 = reader.Item(5)
                rm7 = reader.Item(6)
                rm8 = reader.Item(7)
                rm9 = reader.Item(8)
                rm10 = reader.Item(9)

            Loop : reader.Close()
        End If

        ' Advanced printing only tags the printer form with "testreport2" and shows it as an owned
        ' form; none of the grid or table work below runs.
        If chkadvanceprinton.Checked = True Then
            pathoprinterp.Label1.Text = "testreport2"
            AddOwnedForm(pathoprinterp)
            pathoprinterp.Show()
        Else

            ' Only the exact text "defult" takes the table path; any other name, including
            ' "default", goes to testreportprint.
            If cmbformatname.Text = "defult" Then
                ' Here calculation1 cannot show its message, because the format name is already
                ' known to be "defult".
                calculation1()

                ' All rows of reporta are removed first, so the table then holds only this
                ' report's rows. Nothing wraps the delete and the inserts together, so a failure
                ' partway leaves the table partly filled.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                linecount = 0
                ' Only a cell 8 holding exactly "0" is blanked to a space; "0000" does not match
                ' and survives for the bold test below.
                For linecount = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Rows(linecount).Cells(8).Value = "0" Then
                        DataGridView1.Rows(linecount).Cells(8).Value = " "

                    End If
                    If DataGridView1.Rows(linecount).Cells(8).Value = "0" Then
                        DataGridView1.Rows(linecount).Cells(8).Value = " "

                    End If
                Next linecount

                ' Company details are read by column position (1, 2, 7, 8, 9, 10) from the
                ' companyinfo row named in the login form's combo box. With no match, the fields
                ' keep their earlier values.
                cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
                cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                reader = cmd.ExecuteReader()
                Do While reader.Read
                    add1 = reader.Item(1)
                    add2 = reader.Item(2)
                    email = reader.Item(7)
                    website = reader.Item(8)
                    regno = reader.Item(9)
                    mobile1 = reader.Item(10)
                Loop : reader.Close()

                ' An empty grid gets one blank row, so reporta still receives one row carrying the
                ' patient and company header.
                If DataGridView1.Rows.Count = 0 Then
                    DataGridView1.Rows.Add()
                End If

                For currect = 0 To DataGridView1.Rows.Count - 1
                    ' If no parameter row matches, methodprint is empty for this grid row.
                    methodprint = Nothing
                    ' The method remark is looked up by the parameter name in cell 0, and the last
                    ' matching row wins.
                    cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    Do While reader.Read
                        methodprint = reader.Item(0)

                    Loop : reader.Close()

                    If IsNumeric(Val(DataGridView1.Rows(currect).Cells(2).Value)) Then

                        ' A row with "0" in cell 1 and "0000" in cell 8 gets its cell 0 name
                        ' bolded into cell 10, e.g. "Lipid Profile" becomes "<b>Lipid
                        ' Profile</b>".
                        If DataGridView1.Rows(currect).Cells(1).Value = "0" And DataGridView1.Rows(currect).Cells(8).Value = "0000" Then
                            DataGridView1.Rows(currect).Cells(10).Value = "<b>" & DataGridView1.Rows(currect).Cells(0).Value & "</b>"

                        End If
                    End If

                    ' OleDb binds "?" markers by position, so the AddWithValue calls must stay in
                    ' the order of the marked columns. The first 19 fill r1–r14 and r16–r20. The
                    ' next 11 fill r33–r40, r60, r41 and r42. The last 12 fill r44–r55. Columns
                    ' r21–r32 always get the fixed literals shown, r43 always gets 'No Remarks',
                    ' and r15 is never set.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55) values(" &
                           "?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'mob','reg',0,0,0,0,0,0,04,3,02,01," &
                           "?,?,?,?,?,?,?,?,?,?,?,'No Remarks'," &
                           "?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", If(add1, ""))
                    cmd.Parameters.AddWithValue("?", If(add2, ""))
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", txtgender.Text)
                    cmd.Parameters.AddWithValue("?", txtrefby.Text)
                    cmd.Parameters.AddWithValue("?", txttestname.Text)
                    cmd.Parameters.AddWithValue("?", txtgroupname.Text)
                    ' Grid cells pass through Convert.ToString, so an empty cell is saved as ""
                    ' rather than NULL.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(11).Value))
                    ' Company and module fields that were never assigned are saved as "" through
                    ' If(x, "").
                    cmd.Parameters.AddWithValue("?", If(email, ""))
                    cmd.Parameters.AddWithValue("?", If(website, ""))
                    cmd.Parameters.AddWithValue("?", If(regno, ""))
                    cmd.Parameters.AddWithValue("?", If(mobile1, ""))
                    cmd.Parameters.AddWithValue("?", If(parameter1, ""))
                    cmd.Parameters.AddWithValue("?", If(parameter2, ""))
                    cmd.Parameters.AddWithValue("?", If(splreport, ""))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(14).Value))
                    ' Cell 9 is the one grid value that can be NULL: an empty cell goes into r60
                    ' as DBNull.Value.
                    cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(currect).Cells(9).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(currect).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", If(methodprint, ""))
                    cmd.Parameters.AddWithValue("?", txtpateintmob.Text)
                    ' Every grid row carries the same ten remark lines, in r46–r55.
                    cmd.Parameters.AddWithValue("?", If(rm1, ""))
                    cmd.Parameters.AddWithValue("?", If(rm2, ""))
                    cmd.Parameters.AddWithValue("?", If(rm3, ""))
                    cmd.Parameters.AddWithValue("?", If(rm4, ""))
                    cmd.Parameters.AddWithValue("?", If(rm5, ""))
                    cmd.Parameters.AddWithValue("?", If(rm6, ""))
                    cmd.Parameters.AddWithValue("?", If(rm7, ""))
                    cmd.Parameters.AddWithValue("?", If(rm8, ""))
                    cmd.Parameters.AddWithValue("?", If(rm9, ""))
                    cmd.Parameters.AddWithValue("?", If(rm10, ""))
                    cmd.ExecuteNonQuery()

                Next
                ' The short view form is shown as owned by this form only after every grid row has
                ' been inserted.
                AddOwnedForm(testdonereportshortview1)
                testdonereportshortview1.Show()

            Else

                testreportprint()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Closing the form does not clear reporta, so the rows from the last print stay in the table.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
