' Fills the upper rows of a test report form from the testnameerp table, one row per ascno
' position from 1 to 17. Each datashowN method runs one query for the group named in
' lbltestname.Text and position N. It copies the parameter name, the result and the normal-range
' text into that row's label, combo box and normal label, then shows the row's group box. The
' non-fe methods read the normal range from column index 6, while each fe variant reads column
' index 9. All methods share the form fields cmd, reader and cnt, so cnt must be open and each
' call closes its reader before the next one runs.
Imports System.Drawing.Printing

Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads position 1. Beyond the shared pattern, it decides whether the haemoglobin percentage
    ''' box txthbper and its Label5 are visible. It closes the reader in a Finally block, so an
    ''' exception from a cast inside the loop still releases it.
    ''' </summary>
    Sub datashow1()
        ' The position number is concatenated into the SQL as a literal, so here the text becomes
        ' "... testgroupname=? and ascno=1  order by ascno asc". Every returned row has the same
        ' ascno, so the ORDER BY does not change which row ends up displayed.
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so this value fills the single ?
        ' placeholder and the "@testgroupname" name is only a label.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' Replaces the shared reader field. ExecuteReader throws if cnt is not open at this point.
        reader = cmd.ExecuteReader
        Try
        While reader.Read
            ' Column index 3 holds the parameter name shown in the row. A DBNull in this column
            ' makes the String conversion throw InvalidCastException.
            lblp1.Text = CType(reader(3), String)
            lblnormal1.Text = CType(reader(6), String)
            ' Column 5 goes through late-bound conversion to give the combo box its stored result
            ' text. The loop overwrites these controls for each row, so if duplicate rows share
            ' the same group and position, the last row read wins.
            cmbrst1.Text = reader(5)
            ' The group box is shown only when at least one row matched. With no match, the row's
            ' controls keep whatever text and visibility they had before the call.
            GroupBox1.Show()
            ' Visibility is recomputed for every row read, so the last row decides it. The
            ' comparison is exact under VB's default binary compare: "Haemoglobin" in mixed case
            ' matches none of the three texts, so the percentage box is hidden.
            If lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
                txthbper.Show()
                Label5.Show()
            Else
                ' Hiding explicitly resets any visibility left by an earlier call for a different
                ' test group.
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        Finally
        ' Runs whether or not the loop threw, so the reader is closed on cnt when this method
        ' returns.
        reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Matches datashow1 except in two ways: the normal range comes from column index 9, and only
    ''' the exact text "HAEMOGLOBIN" shows the percentage box. The "HEMOGLOBIN" and "HAEMOGLOBIN
    ''' ESTIMATION ( Hb % )" texts hide it here.
    ''' </summary>
    Sub datashow1fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' Callers that run several datashow methods in sequence depend on this reader being closed
        ' at the end, before the next ExecuteReader on cnt.
        reader = cmd.ExecuteReader
        While reader.Read
            lblp1.Text = CType(reader(3), String)
            ' Column index 9 replaces the column 6 that datashow1 uses. Both methods fill the same
            ' lblnormal1, so whichever ran last determines the normal range shown.
            lblnormal1.Text = CType(reader(9), String)
            cmbrst1.Text = reader(5)
            GroupBox1.Show()
            ' With the label set from column 3 just above, the test reads the value this row
            ' produced.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing here lets the next method open its own reader on cnt.
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 2 by querying ascno=2 and filling lblp2, lblnormal2 and cmbrst2. It has no
    ''' haemoglobin check, so txthbper keeps whatever visibility datashow1 or datashow1fe gave it.
    ''' </summary>
    Sub datashow2()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp2.Text = CType(reader(3), String)
            ' Column 6 is the normal-range source for every non-fe method.
            lblnormal2.Text = CType(reader(6), String)
            cmbrst2.Text = reader(5)
            GroupBox2.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Identical to datashow2 except that the normal range is read from column index 9.
    ''' </summary>
    Sub datashow2fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp2.Text = CType(reader(3), String)
            lblnormal2.Text = CType(reader(9), String)
            cmbrst2.Text = reader(5)
            GroupBox2.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 3 by binding the group name the same way as the earlier positions and filling
    ''' the third row's controls.
    ''' </summary>
    Sub datashow3()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp3.Text = CType(reader(3), String)
            lblnormal3.Text = CType(reader(6), String)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow3; both write to lblnormal3, so only one result survives if
    ''' both are called.
    ''' </summary>
    Sub datashow3fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp3.Text = CType(reader(3), String)
            lblnormal3.Text = CType(reader(9), String)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 4. If no row exists for this group at ascno 4, GroupBox4 is not shown by this
    ''' call.
    ''' </summary>
    Sub datashow4()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp4.Text = CType(reader(3), String)
            lblnormal4.Text = CType(reader(6), String)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow4, filling the same fourth-row controls.
    ''' </summary>
    Sub datashow4fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp4.Text = CType(reader(3), String)
            lblnormal4.Text = CType(reader(9), String)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 5 and shows GroupBox5 once a matching row is read.
    ''' </summary>
    Sub datashow5()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp5.Text = CType(reader(3), String)
            lblnormal5.Text = CType(reader(6), String)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow5.
    ''' </summary>
    Sub datashow5fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp5.Text = CType(reader(3), String)
            lblnormal5.Text = CType(reader(9), String)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 6. For a group with a row at ascno 6, the command text ends "ascno=6  order
    ''' by ascno asc", and columns 3, 6 and 5 fill lblp6, lblnormal6 and cmbrst6 in that order.
    ''' </summary>
    Sub datashow6()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp6.Text = CType(reader(3), String)
            lblnormal6.Text = CType(reader(6), String)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow6, writing into the same sixth-row controls.
    ''' </summary>
    Sub datashow6fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp6.Text = CType(reader(3), String)
            lblnormal6.Text = CType(reader(9), String)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 7 with the same single-parameter query.
    ''' </summary>
    Sub datashow7()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp7.Text = CType(reader(3), String)
            lblnormal7.Text = CType(reader(6), String)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow7.
    ''' </summary>
    Sub datashow7fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp7.Text = CType(reader(3), String)
            lblnormal7.Text = CType(reader(9), String)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 8 and shows GroupBox8.
    ''' </summary>
    Sub datashow8()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp8.Text = CType(reader(3), String)
            lblnormal8.Text = CType(reader(6), String)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow8.
    ''' </summary>
    Sub datashow8fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp8.Text = CType(reader(3), String)
            lblnormal8.Text = CType(reader(9), String)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 9. The group box shown is GroupBox99, not a control named with the single
    ''' digit, so a change to this row's layout must target that control.
    ''' </summary>
    Sub datashow9()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp9.Text = CType(reader(3), String)
            lblnormal9.Text = CType(reader(6), String)
            cmbrst9.Text = reader(5)
            ' The shown container is GroupBox99 even though the label and combo carry the suffix
            ' 9.
            GroupBox99.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow9, also showing GroupBox99.
    ''' </summary>
    Sub datashow9fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp9.Text = CType(reader(3), String)
            lblnormal9.Text = CType(reader(9), String)
            cmbrst9.Text = reader(5)
            GroupBox99.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 10, whose container is GroupBox1010.
    ''' </summary>
    Sub datashow10()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp10.Text = CType(reader(3), String)
            lblnormal10.Text = CType(reader(6), String)
            cmbrst10.Text = reader(5)
            GroupBox1010.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow10, also showing GroupBox1010.
    ''' </summary>
    Sub datashow10fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp10.Text = CType(reader(3), String)
            lblnormal10.Text = CType(reader(9), String)
            cmbrst10.Text = reader(5)
            GroupBox1010.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Loads position 11, whose container is GroupBox1111.
    ''' </summary>
    Sub datashow11()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp11.Text = CType(reader(3), String)
            lblnormal11.Text = CType(reader(6), String)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Column-9 counterpart of datashow11.
    ''' </summary>
    Sub datashow11fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp11.Text = CType(reader(3), String)
            lblnormal11.Text = CType(reader(9), String)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 12. Unlike its neighbours, its container uses the single suffix, GroupBox12.
    ''' </summary>
    Sub datashow12()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp12.Text = CType(reader(3), String)
            lblnormal12.Text = CType(reader(6), String)
            cmbrst12.Text = reader(5)
            GroupBox12.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow12.
    ''' </summary>
    Sub datashow12fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp12.Text = CType(reader(3), String)
            lblnormal12.Text = CType(reader(9), String)
            cmbrst12.Text = reader(5)
            GroupBox12.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 13 into the thirteenth-row controls and shows GroupBox1313.
    ''' </summary>
    Sub datashow13()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp13.Text = CType(reader(3), String)
            lblnormal13.Text = CType(reader(6), String)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow13.
    ''' </summary>
    Sub datashow13fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp13.Text = CType(reader(3), String)
            lblnormal13.Text = CType(reader(9), String)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 14, shown in GroupBox1414.
    ''' </summary>
    Sub datashow14()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp14.Text = CType(reader(3), String)
            lblnormal14.Text = CType(reader(6), String)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow14.
    ''' </summary>
    Sub datashow14fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp14.Text = CType(reader(3), String)
            lblnormal14.Text = CType(reader(9), String)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 15, shown in GroupBox1515.
    ''' </summary>
    Sub datashow15()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp15.Text = CType(reader(3), String)
            lblnormal15.Text = CType(reader(6), String)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow15.
    ''' </summary>
    Sub datashow15fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp15.Text = CType(reader(3), String)
            lblnormal15.Text = CType(reader(9), String)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 16, shown in GroupBox1616.
    ''' </summary>
    Sub datashow16()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp16.Text = CType(reader(3), String)
            lblnormal16.Text = CType(reader(6), String)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Column-9 counterpart of datashow16.
    ''' </summary>
    Sub datashow16fe()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp16.Text = CType(reader(3), String)
            lblnormal16.Text = CType(reader(9), String)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads position 17, the highest ascno handled here. It reads the normal range from column 6
    ''' and shows GroupBox17.
    ''' </summary>
    Sub datashow17()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp17.Text = CType(reader(3), String)
            lblnormal17.Text = CType(reader(6), String)
            cmbrst17.Text = reader(5)
            ' As at every position, a DBNull in column 3 or 5 throws before this Show runs,
            ' leaving the group box unchanged.
            GroupBox17.Show()
        End While
        ' Releases the reader so cnt is free for whatever query follows.
        reader.Close()
    End Sub

End Class
