' Fills result slots 24 through 47 of the report form from the testnameerp table. Each slot has
' its own method, which selects the rows whose test group matches lbltestname.Text and whose ascno
' is that slot's number. It copies three columns into the slot's label, normal-range label and
' result combo box, then shows the slot's group box. All the methods reuse the shared cmd and
' reader fields and the connection cnt, so cnt must be open and any earlier reader must be closed
' before each call.
Imports System.Data.OleDb
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If no row matches, slot 24 and the haemoglobin controls are left exactly as they were. If
    ''' several rows match, each pass overwrites the same controls, so the values of the last row
    ''' read are the ones that stay.
    ''' </summary>
    Sub datashow24malechild()
        ' The slot number is joined into the SQL text, giving "... and ascno=24  order by ascno
        ' asc". Only the group name is passed as a parameter.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        ' OLE DB binds each ? by its position, not by name, so "@testgroupname" is only a label.
        ' The value is whatever lbltestname.Text holds at the moment of the call.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader needs cnt to be open. Assigning to the shared reader field assumes the
        ' reader from any earlier datashow call has already been closed.
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Columns are read by ordinal from select *, so 3, 12 and 5 follow the table's column
            ' order, and adding or reordering table columns shifts them. A DBNull in any of the
            ' three is shown as empty text.
            lblp24.Text = Convert.ToString(reader.Item(3))
            lblnormal24.Text = Convert.ToString(reader.Item(12))
            cmbrst24.Text = Convert.ToString(reader.Item(5))
            ' Because this runs inside the loop, the group box appears only when at least one row
            ' matched.
            GroupBox24.Show()
            ' The test reads lblp1, not this slot's own label, so every slot method gives the same
            ' result for it. Whichever method runs last decides whether txthbper and Label5 stay
            ' visible.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        ' Closing here lets the next datashow call run a reader on cnt. If anything in the loop
        ' throws, this line is skipped and the reader stays open.
        reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 25 follows the same steps as slot 24, using ascno=25.
    ''' </summary>
    Sub datashow25malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Unlike slot 24, the columns here are assigned without Convert.ToString, so VB's
            ' implicit conversion applies. A DBNull in column 3, 12 or 5 raises
            ' InvalidCastException, and reader.Close below is then never reached.
            lblp25.Text = reader.Item(3)
            lblnormal25.Text = reader.Item(12)
            cmbrst25.Text = reader.Item(5)
            GroupBox25.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 26 reads the rows with ascno=26 into lblp26, lblnormal26 and cmbrst26, then shows
    ''' GroupBox26. A DBNull in those columns throws, just as in slot 25.
    ''' </summary>
    Sub datashow26malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp26.Text = reader.Item(3)
            lblnormal26.Text = reader.Item(12)
            cmbrst26.Text = reader.Item(5)
            GroupBox26.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 27 reads ascno=27. With no matching row, GroupBox27 keeps whatever visibility it
    ''' already had.
    ''' </summary>
    Sub datashow27malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp27.Text = reader.Item(3)
            lblnormal27.Text = reader.Item(12)
            cmbrst27.Text = reader.Item(5)
            GroupBox27.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 28 reads ascno=28 into the controls numbered 28. When several rows share this group and
    ''' number, the last one read wins.
    ''' </summary>
    Sub datashow28malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp28.Text = reader.Item(3)
            lblnormal28.Text = reader.Item(12)
            cmbrst28.Text = reader.Item(5)
            GroupBox28.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 29 reads ascno=29. Column 12 goes to lblnormal29 and column 5 goes to cmbrst29.
    ''' </summary>
    Sub datashow29malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp29.Text = reader.Item(3)
            lblnormal29.Text = reader.Item(12)
            cmbrst29.Text = reader.Item(5)
            GroupBox29.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 30 reads ascno=30 and shows GroupBox30 once a row is found.
    ''' </summary>
    Sub datashow30malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp30.Text = reader.Item(3)
            lblnormal30.Text = reader.Item(12)
            cmbrst30.Text = reader.Item(5)
            GroupBox30.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 31 reads ascno=31. Like every slot, it also resets the haemoglobin controls for each
    ''' row it reads.
    ''' </summary>
    Sub datashow31malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp31.Text = reader.Item(3)
            lblnormal31.Text = reader.Item(12)
            cmbrst31.Text = reader.Item(5)
            GroupBox31.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 32 reads ascno=32 into lblp32, lblnormal32 and cmbrst32.
    ''' </summary>
    Sub datashow32malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp32.Text = reader.Item(3)
            lblnormal32.Text = reader.Item(12)
            cmbrst32.Text = reader.Item(5)
            GroupBox32.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 33 reads ascno=33. A DBNull in any of the three columns throws before GroupBox33 is
    ''' shown.
    ''' </summary>
    Sub datashow33malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp33.Text = reader.Item(3)
            lblnormal33.Text = reader.Item(12)
            cmbrst33.Text = reader.Item(5)
            GroupBox33.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 34 reads ascno=34, using the same ordinal columns 3, 12 and 5.
    ''' </summary>
    Sub datashow34malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp34.Text = reader.Item(3)
            lblnormal34.Text = reader.Item(12)
            cmbrst34.Text = reader.Item(5)
            GroupBox34.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 35 reads ascno=35. Its group name still comes from lbltestname.Text at the moment of
    ''' the call.
    ''' </summary>
    Sub datashow35malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp35.Text = reader.Item(3)
            lblnormal35.Text = reader.Item(12)
            cmbrst35.Text = reader.Item(5)
            GroupBox35.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 36 reads ascno=36 and shows GroupBox36 only when a row exists.
    ''' </summary>
    Sub datashow36malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp36.Text = reader.Item(3)
            lblnormal36.Text = reader.Item(12)
            cmbrst36.Text = reader.Item(5)
            GroupBox36.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 37 reads ascno=37. The HAEMOGLOBIN test still looks at lblp1, not at lblp37.
    ''' </summary>
    Sub datashow37malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp37.Text = reader.Item(3)
            lblnormal37.Text = reader.Item(12)
            cmbrst37.Text = reader.Item(5)
            GroupBox37.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 38 reads ascno=38 into the controls numbered 38.
    ''' </summary>
    Sub datashow38malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp38.Text = reader.Item(3)
            lblnormal38.Text = reader.Item(12)
            cmbrst38.Text = reader.Item(5)
            GroupBox38.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 39 reads ascno=39 and reuses the shared cmd and reader.
    ''' </summary>
    Sub datashow39malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        ' From here on Read() carries parentheses. In VB this calls the same method as the bare
        ' Read used above.
        Do While reader.Read()
            lblp39.Text = reader.Item(3)
            lblnormal39.Text = reader.Item(12)
            cmbrst39.Text = reader.Item(5)
            GroupBox39.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 40 reads ascno=40. Column 3 fills lblp40.
    ''' </summary>
    Sub datashow40malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp40.Text = reader.Item(3)
            lblnormal40.Text = reader.Item(12)
            cmbrst40.Text = reader.Item(5)
            GroupBox40.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 41 reads ascno=41. If nothing matches, the method changes no control at all.
    ''' </summary>
    Sub datashow41malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp41.Text = reader.Item(3)
            lblnormal41.Text = reader.Item(12)
            cmbrst41.Text = reader.Item(5)
            GroupBox41.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 42 reads ascno=42 into lblp42, lblnormal42 and cmbrst42.
    ''' </summary>
    Sub datashow42malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp42.Text = reader.Item(3)
            lblnormal42.Text = reader.Item(12)
            cmbrst42.Text = reader.Item(5)
            GroupBox42.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 43 reads ascno=43. cnt must still be open when this runs.
    ''' </summary>
    Sub datashow43malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp43.Text = reader.Item(3)
            lblnormal43.Text = reader.Item(12)
            cmbrst43.Text = reader.Item(5)
            GroupBox43.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 44 reads ascno=44 and shows GroupBox44 for a matching row.
    ''' </summary>
    Sub datashow44malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp44.Text = reader.Item(3)
            lblnormal44.Text = reader.Item(12)
            cmbrst44.Text = reader.Item(5)
            GroupBox44.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 45 reads ascno=45. A throw in its loop leaves the reader open.
    ''' </summary>
    Sub datashow45malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp45.Text = reader.Item(3)
            lblnormal45.Text = reader.Item(12)
            cmbrst45.Text = reader.Item(5)
            GroupBox45.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 46 reads ascno=46, with the same column order as slot 24.
    ''' </summary>
    Sub datashow46malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp46.Text = reader.Item(3)
            lblnormal46.Text = reader.Item(12)
            cmbrst46.Text = reader.Item(5)
            GroupBox46.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 47, the highest slot here, reads ascno=47 into the controls numbered 47.
    ''' </summary>
    Sub datashow47malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp47.Text = reader.Item(3)
            lblnormal47.Text = reader.Item(12)
            cmbrst47.Text = reader.Item(5)
            GroupBox47.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        Loop
        ' This close must happen before any later reader is opened on cnt.
        reader.Close()
    End Sub

End Class
