' Fills the reporta table with one row per line of the result grid and then opens a preview form
' for printing lab test results. printsetup chooses the path. The advanced option hands off to
' pathoprinterp. The "testreportmulti" format runs calculation1 to mark results against their
' limits, empties reporta, inserts rows itself and shows testdonereportshortview1. Every other
' format goes through testreportprint, which inserts its own rows and shows printshow. All of
' these methods share the form-level cmd, reader and cnt, and the company fields and rm1 to rm10,
' which each lookup overwrites.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    Sub printsetup()
        ' rm1 to rm10 are assigned only here and in testreportprint. When the box is unchecked or
        ' no testremarks row matches, the inserts reuse whatever the fields last held. When
        ' several rows match, the last row read wins.
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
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

            End While
            reader.Close()
        End If
        ' The advanced option never touches reporta; it only sets a label on pathoprinterp and
        ' shows it. AddOwnedForm ties that window to this form, so it stays in front and closes
        ' with it.
        If chkadvanceprinton.Checked = True Then
            pathoprinterp.Label1.Text = "testreport2"
            Me.AddOwnedForm(pathoprinterp)
            pathoprinterp.Show()

        Else

            If cmbformatname.Text = "testreportmulti" Then

                ' calculation1 fills cells 11 and 14, which the insert below reads. Its
                ' empty-format check cannot stop this path, because the format here is already
                ' "testreportmulti".
                calculation1()


                ' reporta is emptied first, so the preview holds only the rows inserted by this
                ' run.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' Cell 8 holding "0" is blanked to a space before it is copied to r18. The second
                ' identical test then finds nothing left to change.
                For i As Integer = 0 To DataGridView1result.Rows.Count - 1

                    If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                        DataGridView1result.Rows(i).Cells(8).Value = " "
                    End If
                    If DataGridView1result.Rows(i).Cells(8).Value = "0" Then
                        DataGridView1result.Rows(i).Cells(8).Value = " "
                    End If
                Next
                ' add1, add2, email, website, regno and mobile1 come from columns 1, 2, 7, 8, 9
                ' and 10 of companyinfo by position, so reordering that table changes what is
                ' printed. With no matching company the fields keep their previous values.
                cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
                cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    add1 = reader.Item(1)
                    add2 = reader.Item(2)
                    email = reader.Item(7)
                    website = reader.Item(8)
                    regno = reader.Item(9)
                    mobile1 = reader.Item(10)
                End While
                reader.Close()
                ' Each grid row costs one remarks lookup and one insert. The reader is closed
                ' before the insert runs on the same connection.
                For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                    cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                    methodprint = ""
                    reader = cmd.ExecuteReader
                    ' If no remarks row matches, methodprint is empty for this grid row.
                    While reader.Read
                        methodprint = reader.Item(0)
                    End While
                    reader.Close()
                    ' Val always returns a number, so this outer test passes on every row. Only
                    ' cell 1 being "0" and cell 8 being "0000" decide whether cell 10 gets the
                    ' bolded test name; otherwise cell 10 keeps whatever it already held.
                    If IsNumeric(Val(DataGridView1result.Rows(i).Cells(2).Value)) = True Then
                        If (DataGridView1result.Rows(i).Cells(1).Value = "0" And DataGridView1result.Rows(i).Cells(8).Value = "0000") Then
                            DataGridView1result.Rows(i).Cells(10).Value = "<b>" & DataGridView1result.Rows(i).Cells(0).Value & "</b>"
                        End If
                    End If
                    ' Placeholders bind by position, not by name, so the AddWithValue calls must
                    ' stay in column order. The 42 values fill r1 to r14, r16 to r20, r33 to r40,
                    ' r60, r41, r42 and r44 to r55. r21 and r22 get 'mob' and 'reg', r23 to r32
                    ' get fixed numbers and r43 gets 'No Remarks'. Example: rm1 lands in r46
                    ' because txtmobileno takes r45.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'mob','reg',0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", add1 & "")
                    cmd.Parameters.AddWithValue("?", add2 & "")
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txttestname.Text)
                    cmd.Parameters.AddWithValue("?", txtgroupname.Text)
                    ' Cells 0, 2, 1, 8, 10 and 11 go to r14, r16, r17, r18, r19 and r20 in that
                    ' order.
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(8).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(10).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(11).Value & "")
                    cmd.Parameters.AddWithValue("?", email & "")
                    cmd.Parameters.AddWithValue("?", website & "")
                    cmd.Parameters.AddWithValue("?", regno & "")
                    cmd.Parameters.AddWithValue("?", mobile1 & "")
                    cmd.Parameters.AddWithValue("?", parameter1 & "")
                    cmd.Parameters.AddWithValue("?", parameter2 & "")
                    cmd.Parameters.AddWithValue("?", splreport & "")
                    ' Cell 14, the result as marked by calculation1, goes to r40. Cell 9 goes to
                    ' r60, and cells 6 and 7, the low and high limits compared there, go to r41
                    ' and r42.
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(14).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(9).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(6).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(7).Value & "")
                    cmd.Parameters.AddWithValue("?", methodprint & "")
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    cmd.Parameters.AddWithValue("?", rm1 & "")
                    cmd.Parameters.AddWithValue("?", rm2 & "")
                    cmd.Parameters.AddWithValue("?", rm3 & "")
                    cmd.Parameters.AddWithValue("?", rm4 & "")
                    cmd.Parameters.AddWithValue("?", rm5 & "")
                    cmd.Parameters.AddWithValue("?", rm6 & "")
                    cmd.Parameters.AddWithValue("?", rm7 & "")
                    cmd.Parameters.AddWithValue("?", rm8 & "")
                    cmd.Parameters.AddWithValue("?", rm9 & "")
                    cmd.Parameters.AddWithValue("?", rm10 & "")
                    cmd.ExecuteNonQuery()
                Next
                ' The preview opens only after every grid row has been inserted.
                Me.AddOwnedForm(testdonereportshortview1)
                testdonereportshortview1.Show()


            Else
                ' Every format other than "testreportmulti" goes here without calculation1, so
                ' cells 11 and 14 are inserted as they stand.
                testreportprint()

            End If
        End If
    End Sub
    ''' <summary>
    ''' This method does not delete from reporta. It reloads the company and remarks fields itself
    ''' and rewrites cell 10 on every row.
    ''' </summary>
    Sub testreportprint()

        ' X and the loop's x are the same variable, because Visual Basic names ignore case.
        Dim X As Integer
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            add1 = reader.Item(1)
            add2 = reader.Item(2)
            email = reader.Item(7)
            website = reader.Item(8)
            regno = reader.Item(9)
            mobile1 = reader.Item(10)
        End While
        reader.Close()
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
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
            End While
            reader.Close()
        End If
        For x = 0 To DataGridView1result.Rows.Count - 1
            cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(0).Value & "")
            methodprint = ""
            reader = cmd.ExecuteReader
            While reader.Read
                methodprint = reader.Item(0)
            End While
            reader.Close()
            ' Cell 10 is reset to the plain test name from cell 0. It is then wrapped in <b> tags
            ' when cell 1 is "0" and cell 8 is "0000".
            DataGridView1result.Rows(x).Cells(10).Value = DataGridView1result.Rows(x).Cells(0).Value
            If (DataGridView1result.Rows(x).Cells(1).Value = "0" And DataGridView1result.Rows(x).Cells(8).Value = "0000") Then
                DataGridView1result.Rows(x).Cells(10).Value = "<b>" & DataGridView1result.Rows(x).Cells(0).Value & "</b>"
            End If

            ' This insert has 54 columns and 41 placeholders. r21 to r28 are all 0 here rather
            ' than 'mob' and 'reg', and there is no mobile-number value. So methodprint lands in
            ' r44 and rm1 to rm10 in r45 to r54, one column earlier than in printsetup's insert.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", add1 & "")
            cmd.Parameters.AddWithValue("?", add2 & "")
            cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtpatientname.Text)
            cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
            ' r9 gets txtage and cmbyear joined by a space, where printsetup stores txtage alone.
            cmd.Parameters.AddWithValue("?", txtage.Text & " " & cmbyear.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txtgroupname.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(8).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(10).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(11).Value & "")
            cmd.Parameters.AddWithValue("?", email & "")
            cmd.Parameters.AddWithValue("?", website & "")
            cmd.Parameters.AddWithValue("?", regno & "")
            cmd.Parameters.AddWithValue("?", mobile1 & "")
            cmd.Parameters.AddWithValue("?", parameter1 & "")
            cmd.Parameters.AddWithValue("?", parameter2 & "")
            cmd.Parameters.AddWithValue("?", splreport & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(14).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(9).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(x).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", methodprint & "")
            cmd.Parameters.AddWithValue("?", rm1 & "")
            cmd.Parameters.AddWithValue("?", rm2 & "")
            cmd.Parameters.AddWithValue("?", rm3 & "")
            cmd.Parameters.AddWithValue("?", rm4 & "")
            cmd.Parameters.AddWithValue("?", rm5 & "")
            cmd.Parameters.AddWithValue("?", rm6 & "")
            cmd.Parameters.AddWithValue("?", rm7 & "")
            cmd.Parameters.AddWithValue("?", rm8 & "")
            cmd.Parameters.AddWithValue("?", rm9 & "")
            cmd.Parameters.AddWithValue("?", rm10 & "")
            cmd.ExecuteNonQuery()

        Next

        ' printshow receives the mobile number and the chosen format name before it is shown. On
        ' this path the mobile number goes to printshow rather than into reporta.
        printshow.txtmobno.Text = txtmobileno.Text
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub
    ''' <summary>
    ''' Marks each grid row against its limits. Cell 2 is the result, cells 6 and 7 are the low and
    ''' high bounds it is compared with, cell 14 gets the display value and cell 11 gets a
    ''' one-character flag.
    ''' </summary>
    Sub calculation1()
        Dim J As Integer
        ' A format of "0" or an empty format stops before any row is touched. The caller is not
        ' told and carries on.
        If cmbformatname.Text = "0" Or cmbformatname.Text = "" Then
            MsgBox("<---- Please Select [ FORMAT NAME ] For Printing ....>")
            cmbformatname.Select()
            Exit Sub
        End If

        For J = 0 To DataGridView1result.Rows.Count - 1

        Next
        ' Cell 14 starts as a copy of cell 2, so a non-numeric result passes through unchanged.
        For J = 0 To DataGridView1result.Rows.Count - 1
            DataGridView1result.Rows(J).Cells(14).Value = DataGridView1result.Rows(J).Cells(2).Value
            If IsNumeric(DataGridView1result.Rows(J).Cells(2).Value) = True Then
                ' Only a numeric result is compared. Example: with a low of 4 and a high of 11, a
                ' result of 12.5 is stored in cell 14 as "<b>12.5</b>", while 7 is stored
                ' unchanged.
                If (Val(DataGridView1result.Rows(J).Cells(2).Value) < Val(DataGridView1result.Rows(J).Cells(6).Value) Or Val(DataGridView1result.Rows(J).Cells(2).Value) > Val(DataGridView1result.Rows(J).Cells(7).Value)) Then
                    DataGridView1result.Rows(J).Cells(14).Value = "<b>" & DataGridView1result.Rows(J).Cells(2).Value & "</b>"
                Else
                    DataGridView1result.Rows(J).Cells(14).Value = DataGridView1result.Rows(J).Cells(2).Value
                End If
            End If

            ' The flag uses Val, which reads leading digits and gives 0 for text, so even
            ' non-numeric results get a flag. Example with low 4 and high 11: 3 gives "$", 12 and
            ' 7 both give "#", and exactly 4 or 11 gives a space because the equality checks run
            ' last and override.
            If Val(DataGridView1result.Rows(J).Cells(2).Value) < Val(DataGridView1result.Rows(J).Cells(6).Value) Then
                DataGridView1result.Rows(J).Cells(11).Value = "$"
            Else
                DataGridView1result.Rows(J).Cells(11).Value = "#"
            End If
            If Val(DataGridView1result.Rows(J).Cells(2).Value) = Val(DataGridView1result.Rows(J).Cells(6).Value) Then
                DataGridView1result.Rows(J).Cells(11).Value = " "
            End If
            If Val(DataGridView1result.Rows(J).Cells(2).Value) = Val(DataGridView1result.Rows(J).Cells(7).Value) Then
                DataGridView1result.Rows(J).Cells(11).Value = " "
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows the selected-tests grid only while the checkbox is ticked.
    ''' </summary>
    Private Sub chkselectprint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkselectprint.CheckedChanged
        If chkselectprint.Checked = True Then
            DataGridView2selectedtest.Show()
        Else
            DataGridView2selectedtest.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The four grids are cleared only after multireportsavenext and finalprinttest have both
    ''' returned, so both calls run while the grids still hold the entered rows.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        multireportsavenext()
        finalprinttest()
        DataGridView1result.Rows.Clear()
        DataGridView1group.Rows.Clear()
        DataGridView1selecttest.Rows.Clear()
        DataGridView2selectedtest.Rows.Clear()

    End Sub


End Class
