' Fills the numbered parameter slots of this form from the testnameerp table, one slot per method.
' Each method selects the rows whose testgroupname equals lbltestname's text and whose ascno
' equals the slot's fixed number. From each row it copies column 3 into the slot's name label, a
' reference column into its normal-range label and column 5 into its result combo box, then shows
' the slot's group box. Every method reuses the form-level cmd, reader and connection cnt and
' closes its reader before returning, so the methods run one after another, never nested. Slots
' 1–18 read the normal range from column 15, slots 25–31 from column 9 and slot 48 from column 12.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft.Office.Interop

Partial Public Class testreportformupdate
    Inherits Form

    ''' <summary>
    ''' Loads the row with ascno 48 into slot 48. It takes the normal range from column 12 and also
    ''' toggles the haemoglobin field, which it decides from lblp1 even though it never sets lblp1.
    ''' </summary>
    Sub datashow48malechild()
        ' The slot number is concatenated as text, so the command reads "select * from testnameerp
        ' where testgroupname=? and ascno=48  order by ascno asc"; only the group name is a bound
        ' parameter.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc",
                               cnt)
        ' OleDb binds placeholders by position, so this one value fills the single "?" and its
        ' name plays no part in matching.
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        ' Each matching row overwrites the same controls, so with several rows the last one read
        ' wins; all of them share ascno 48, so the ORDER BY does not pick among them. With no rows
        ' the loop never runs and the slot keeps whatever it showed before.
        While reader.Read

            ' reader(3) returns an Object; a DBNull value fails the conversion to String and the
            ' exception propagates out of the method.
            lblp48.Text = reader(3)

            lblnormal48.Text = reader(12)
            cmbrst48.Text = reader(5)

            ' This method never hides the box, so a box shown by an earlier load stays visible
            ' when a later query finds no row.
            GroupBox48.Show()
            ' The comparison is an exact text match against lblp1, so the extra haemoglobin input
            ' is visible only while slot 1 holds that exact name.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        ' Closing releases the shared reader before the next datashow method assigns a new one on
        ' the same connection.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slots 25 through 31 follow the same query pattern as the other slots but never touch
    ''' txthbper or Label5.
    ''' </summary>
    Sub datashow25fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp25.Text = reader(3)

            ' Column 9 supplies the normal range for slots 25–31, where slots 1–18 use column 15.
            lblnormal25.Text = reader(9)
            cmbrst25.Text = reader(5)

            GroupBox25.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 26 into lblp26, lblnormal26, cmbrst26 and GroupBox26.
    ''' </summary>
    Sub datashow26fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp26.Text = reader(3)

            lblnormal26.Text = reader(9)
            cmbrst26.Text = reader(5)

            GroupBox26.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 27 into slot 27's controls, using the same column 9 range as slot 25.
    ''' </summary>
    Sub datashow27fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp27.Text = reader(3)

            lblnormal27.Text = reader(9)
            cmbrst27.Text = reader(5)

            GroupBox27.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 28; an unmatched group leaves GroupBox28 in its prior visibility.
    ''' </summary>
    Sub datashow28fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp28.Text = reader(3)

            lblnormal28.Text = reader(9)
            cmbrst28.Text = reader(5)

            GroupBox28.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 29 into slot 29's controls.
    ''' </summary>
    Sub datashow29fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp29.Text = reader(3)

            lblnormal29.Text = reader(9)
            cmbrst29.Text = reader(5)

            GroupBox29.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 30 into slot 30's controls.
    ''' </summary>
    Sub datashow30fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp30.Text = reader(3)

            lblnormal30.Text = reader(9)
            cmbrst30.Text = reader(5)

            GroupBox30.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 31, the last slot of the column 9 group.
    ''' </summary>
    Sub datashow31fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp31.Text = reader(3)

            lblnormal31.Text = reader(9)
            cmbrst31.Text = reader(5)

            GroupBox31.Show()
        End While
        reader.Close()

    End Sub
    ''' <summary>
    ''' Slot 1 is the only slot whose method sets lblp1 before testing it, so here the haemoglobin
    ''' toggle follows the row just read. The toggles in slots 2–18 repeat whatever decision lblp1
    ''' currently supports.
    ''' </summary>
    Sub datashow1femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp1.Text = reader(3)

            ' Column 15 supplies the normal range for every slot from 1 to 18.
            lblnormal1.Text = reader(15)
            cmbrst1.Text = reader(5)

            GroupBox1.Show()
            ' Example: if column 3 of the ascno 1 row is "HAEMOGLOBIN", txthbper and Label5 are
            ' shown; any other name hides them.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Loads ascno 2. The toggle below still reads lblp1, not lblp2, so it depends on slot 1 having
    ''' been filled.
    ''' </summary>
    Sub datashow2femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp2.Text = reader(3)

            lblnormal2.Text = reader(15)
            cmbrst2.Text = reader(5)

            GroupBox2.Show()
            ' If slot 1 was never loaded, lblp1 keeps its earlier text and the toggle follows that
            ' text.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 3 into slot 3's controls.
    ''' </summary>
    Sub datashow3femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp3.Text = reader(3)

            lblnormal3.Text = reader(15)
            cmbrst3.Text = reader(5)

            GroupBox3.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 4 into slot 4's controls.
    ''' </summary>
    Sub datashow4femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp4.Text = reader(3)

            lblnormal4.Text = reader(15)
            cmbrst4.Text = reader(5)

            GroupBox4.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 5 into slot 5's controls.
    ''' </summary>
    Sub datashow5femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp5.Text = reader(3)

            lblnormal5.Text = reader(15)
            cmbrst5.Text = reader(5)

            GroupBox5.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 6 into slot 6's controls.
    ''' </summary>
    Sub datashow6femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp6.Text = reader(3)

            lblnormal6.Text = reader(15)
            cmbrst6.Text = reader(5)

            GroupBox6.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 7 into slot 7's controls.
    ''' </summary>
    Sub datashow7femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp7.Text = reader(3)

            lblnormal7.Text = reader(15)
            cmbrst7.Text = reader(5)

            GroupBox7.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 8 into slot 8's controls.
    ''' </summary>
    Sub datashow8femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp8.Text = reader(3)

            lblnormal8.Text = reader(15)
            cmbrst8.Text = reader(5)

            GroupBox8.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 9; its controls are lblp9, lblnormal9 and cmbrst9, but its container is
    ''' GroupBox99.
    ''' </summary>
    Sub datashow9femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp9.Text = reader(3)

            lblnormal9.Text = reader(15)
            cmbrst9.Text = reader(5)

            ' Slot 9's container is GroupBox99, not a box numbered 9, so renaming or relinking
            ' must keep this pairing.
            GroupBox99.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 10 into lblp10, lblnormal10 and cmbrst10.
    ''' </summary>
    Sub datashow10femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp10.Text = reader(3)

            lblnormal10.Text = reader(15)
            cmbrst10.Text = reader(5)

            ' Slot 10 reveals GroupBox1010, the doubled-number name used by slots 10, 11 and
            ' 13–16.
            GroupBox1010.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow11femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp11.Text = reader(3)

            lblnormal11.Text = reader(15)
            cmbrst11.Text = reader(5)

            ' Slot 11 reveals GroupBox1111.
            GroupBox1111.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 12.
    ''' </summary>
    Sub datashow12femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp12.Text = reader(3)

            lblnormal12.Text = reader(15)
            cmbrst12.Text = reader(5)

            ' Slot 12 uses the single-number GroupBox12, unlike its neighbours 11 and 13.
            GroupBox12.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 13.
    ''' </summary>
    Sub datashow13femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp13.Text = reader(3)

            lblnormal13.Text = reader(15)
            cmbrst13.Text = reader(5)

            ' Slot 13 reveals GroupBox1313.
            GroupBox1313.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 14.
    ''' </summary>
    Sub datashow14femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp14.Text = reader(3)

            lblnormal14.Text = reader(15)
            cmbrst14.Text = reader(5)

            ' Slot 14 reveals GroupBox1414.
            GroupBox1414.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 15.
    ''' </summary>
    Sub datashow15femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp15.Text = reader(3)

            lblnormal15.Text = reader(15)
            cmbrst15.Text = reader(5)

            ' Slot 15 reveals GroupBox1515.
            GroupBox1515.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 16.
    ''' </summary>
    Sub datashow16femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp16.Text = reader(3)

            lblnormal16.Text = reader(15)
            cmbrst16.Text = reader(5)

            ' Slot 16 reveals GroupBox1616, the last doubled-number box.
            GroupBox1616.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 17.
    ''' </summary>
    Sub datashow17femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp17.Text = reader(3)

            lblnormal17.Text = reader(15)
            cmbrst17.Text = reader(5)

            ' Slot 17 returns to the single-number name GroupBox17.
            GroupBox17.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 18, the highest slot that takes its normal range from column 15.
    ''' </summary>
    Sub datashow18femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc",
                               cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp18.Text = reader(3)

            lblnormal18.Text = reader(15)
            cmbrst18.Text = reader(5)

            ' The box appears only if some row of this group has ascno 18.
            GroupBox18.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing here leaves cmd and reader free for whichever datashow method runs next.
        reader.Close()
    End Sub

End Class
