' Fills row slots 17 through 43 of this form from the testnameerp table, with one public routine
' per slot. Each routine follows the same steps on the shared connection object. It builds an
' OleDb command for the group named in lbltestname and a fixed ascno equal to the slot number,
' then reads the matching rows. It copies three columns into that slot's lblp, lblnormal and
' cmbrst controls, shows the slot's GroupBox, and closes the reader. The routines whose names end
' in fe differ from the plain ones only in taking the lblnormal text from column 9 instead of
' column 6.
Partial Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads slot 17 from rows whose ascno is 17 and takes the lblnormal17 text from column 9. It
    ''' is the only routine here that wraps its read loop in Try/Finally.
    ''' </summary>
    Public Sub datashow17fe()

        ' The slot number is joined in as a literal, while the group name goes through a
        ' parameter. For slot 17 the text sent is "select * from testnameerp where testgroupname=?
        ' and ascno=17  order by ascno asc". Because the where clause pins ascno to one value, the
        ' order by does not rank matching rows against each other.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", connection.cnt)
        ' OleDb binds "?" placeholders by position, not by name, so this one AddWithValue fills
        ' the single placeholder. lbltestname.Text is read at this moment, so it must already hold
        ' the group name when the routine is called.
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        ' The Finally block closes the reader even if converting a column value throws inside the
        ' loop, so the reader is closed before the next routine replaces connection.reader.
        Try
        ' With no matching row, the loop body never runs and the slot's controls and GroupBox keep
        ' whatever state they had. With several matching rows, each row overwrites the previous
        ' one, so the last row read is what stays on screen.
        Do While connection.reader.Read
            ' Item takes a zero-based ordinal into the select * column list, so 3 is the table's
            ' fourth column, and reordering the table's columns changes what every slot shows.
            ' Assigning the returned Object to Text relies on implicit conversion, which throws an
            ' InvalidCastException for a database null.
            lblp17.Text = connection.reader.Item(3)
            lblnormal17.Text = connection.reader.Item(9)
            cmbrst17.Text = connection.reader.Item(5)
            ' Show makes the group box visible, and calling it once per row is harmless. These
            ' routines only ever show a slot and never hide it.
            GroupBox17.Show()
        Loop
        Finally
            connection.reader.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Plain counterpart of datashow18fe. Both write lblp18, lblnormal18 and cmbrst18, so when both
    ''' run, the later call's column choice decides what lblnormal18 displays.
    ''' </summary>
    Public Sub datashow18()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp18.Text = connection.reader.Item(3)
            ' Ordinal 6, the seventh column, supplies the lblnormal text in every plain routine,
            ' while the fe routines use ordinal 9 for the same label.
            lblnormal18.Text = connection.reader.Item(6)
            ' Ordinal 5, the sixth column, becomes the Text of the slot's cmbrst combo box. Every
            ' routine here uses this same ordinal, whatever its variant.
            cmbrst18.Text = connection.reader.Item(5)
            GroupBox18.Show()
        Loop
        ' Closing here ends this read before the next routine assigns a new command and reader to
        ' the shared connection fields.
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Runs the same query as datashow18 and differs only at the lblnormal18 assignment.
    ''' </summary>
    Public Sub datashow18fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp18.Text = connection.reader.Item(3)
            ' Ordinal 9 is the tenth column, so a result with fewer than ten columns makes the
            ' reader throw an IndexOutOfRangeException on this line.
            lblnormal18.Text = connection.reader.Item(9)
            cmbrst18.Text = connection.reader.Item(5)
            GroupBox18.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' The &amp; operator turns the integer 19 into the text "19", so the command text reads
    ''' ascno=19 as an unquoted literal.
    ''' </summary>
    Public Sub datashow19()

        ' connection.cmd is replaced on every call, so the field holds only the most recent
        ' routine's command.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp19.Text = connection.reader.Item(3)
            lblnormal19.Text = connection.reader.Item(6)
            cmbrst19.Text = connection.reader.Item(5)
            GroupBox19.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Identical to datashow19 except that lblnormal19 receives ordinal 9.
    ''' </summary>
    Public Sub datashow19fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp19.Text = connection.reader.Item(3)
            lblnormal19.Text = connection.reader.Item(9)
            cmbrst19.Text = connection.reader.Item(5)
            GroupBox19.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Trace for slot 20: when the group shown in lbltestname has one row at ascno 20, that row's
    ''' fourth, seventh and sixth columns fill lblp20, lblnormal20 and cmbrst20 in that order, and
    ''' then GroupBox20 becomes visible.
    ''' </summary>
    Public Sub datashow20()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp20.Text = connection.reader.Item(3)
            lblnormal20.Text = connection.reader.Item(6)
            cmbrst20.Text = connection.reader.Item(5)
            GroupBox20.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Calling this after datashow20 changes only the lblnormal20 text, because lblp20 and cmbrst20
    ''' get the same columns of the same row in both routines.
    ''' </summary>
    Public Sub datashow20fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp20.Text = connection.reader.Item(3)
            lblnormal20.Text = connection.reader.Item(9)
            cmbrst20.Text = connection.reader.Item(5)
            GroupBox20.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' The query depends only on lbltestname.Text and the number 21, so calling this twice without
    ''' changing the label reads and writes the same values again.
    ''' </summary>
    Public Sub datashow21()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp21.Text = connection.reader.Item(3)
            lblnormal21.Text = connection.reader.Item(6)
            cmbrst21.Text = connection.reader.Item(5)
            GroupBox21.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Slot 21 with its lblnormal text taken from ordinal 9.
    ''' </summary>
    Public Sub datashow21fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp21.Text = connection.reader.Item(3)
            lblnormal21.Text = connection.reader.Item(9)
            cmbrst21.Text = connection.reader.Item(5)
            GroupBox21.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Assignments run in order within a row, so if one conversion throws, the controls already
    ''' assigned before it keep their new values and the later ones are left as they were.
    ''' </summary>
    Public Sub datashow22()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp22.Text = connection.reader.Item(3)
            lblnormal22.Text = connection.reader.Item(6)
            cmbrst22.Text = connection.reader.Item(5)
            GroupBox22.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow22fe()

        ' The command text here matches datashow22's exactly, so both routines see the same rows.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp22.Text = connection.reader.Item(3)
            lblnormal22.Text = connection.reader.Item(9)
            cmbrst22.Text = connection.reader.Item(5)
            GroupBox22.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow23()

        ' ExecuteReader runs on connection.cnt, which must already be open. On a closed
        ' connection, OleDbCommand.ExecuteReader throws an InvalidOperationException.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp23.Text = connection.reader.Item(3)
            lblnormal23.Text = connection.reader.Item(6)
            cmbrst23.Text = connection.reader.Item(5)
            GroupBox23.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow23fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        ' Reading a row from slot 23's result fills the same three controls as datashow23, with
        ' only the lblnormal23 source column differing.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp23.Text = connection.reader.Item(3)
            lblnormal23.Text = connection.reader.Item(9)
            cmbrst23.Text = connection.reader.Item(5)
            GroupBox23.Show()
        Loop
        connection.reader.Close()

    End Sub

    ''' <summary>
    ''' Slot 24 is the last slot with both a plain and an fe routine. Slots 25 to 43 below each have
    ''' a single routine that reads lblnormal from ordinal 6.
    ''' </summary>
    Public Sub datashow24()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp24.Text = connection.reader.Item(3)
            lblnormal24.Text = connection.reader.Item(6)
            cmbrst24.Text = connection.reader.Item(5)
            GroupBox24.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' The last use of ordinal 9 in this file.
    ''' </summary>
    Public Sub datashow24fe()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp24.Text = connection.reader.Item(3)
            lblnormal24.Text = connection.reader.Item(9)
            cmbrst24.Text = connection.reader.Item(5)
            GroupBox24.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' The routines for slots 25 through 43 differ only in the ascno literal and the numbered
    ''' controls they write, so a change to the query or the column ordinals has to be repeated in
    ''' each one.
    ''' </summary>
    Public Sub datashow25()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp25.Text = connection.reader.Item(3)
            lblnormal25.Text = connection.reader.Item(6)
            cmbrst25.Text = connection.reader.Item(5)
            GroupBox25.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow26()

        ' Select * returns the whole row, but only ordinals 3, 5 and 6 are used for slot 26.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp26.Text = connection.reader.Item(3)
            lblnormal26.Text = connection.reader.Item(6)
            cmbrst26.Text = connection.reader.Item(5)
            GroupBox26.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow27()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp27.Text = connection.reader.Item(3)
            lblnormal27.Text = connection.reader.Item(6)
            cmbrst27.Text = connection.reader.Item(5)
            GroupBox27.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow28()

        ' Group names are compared by the database through the bound parameter, so any quote
        ' characters in lbltestname.Text stay part of the value rather than the command text.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp28.Text = connection.reader.Item(3)
            lblnormal28.Text = connection.reader.Item(6)
            cmbrst28.Text = connection.reader.Item(5)
            GroupBox28.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow29()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp29.Text = connection.reader.Item(3)
            lblnormal29.Text = connection.reader.Item(6)
            cmbrst29.Text = connection.reader.Item(5)
            GroupBox29.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow30()

        ' Each call runs synchronously on the calling thread, so the form does not respond until
        ' the query and the reads for slot 30 finish.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp30.Text = connection.reader.Item(3)
            lblnormal30.Text = connection.reader.Item(6)
            cmbrst30.Text = connection.reader.Item(5)
            GroupBox30.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow31()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp31.Text = connection.reader.Item(3)
            lblnormal31.Text = connection.reader.Item(6)
            cmbrst31.Text = connection.reader.Item(5)
            GroupBox31.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow32()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp32.Text = connection.reader.Item(3)
            lblnormal32.Text = connection.reader.Item(6)
            cmbrst32.Text = connection.reader.Item(5)
            GroupBox32.Show()
        Loop
        connection.reader.Close()

    End Sub


    ''' <summary>
    ''' The slot number appears five times in each routine: in the ascno literal and in lblp33,
    ''' lblnormal33, cmbrst33 and GroupBox33. All five must agree when a routine is copied for a new
    ''' slot.
    ''' </summary>
    Public Sub datashow33()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp33.Text = connection.reader.Item(3)
            lblnormal33.Text = connection.reader.Item(6)
            cmbrst33.Text = connection.reader.Item(5)
            GroupBox33.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow34()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp34.Text = connection.reader.Item(3)
            lblnormal34.Text = connection.reader.Item(6)
            cmbrst34.Text = connection.reader.Item(5)
            GroupBox34.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow35()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp35.Text = connection.reader.Item(3)
            lblnormal35.Text = connection.reader.Item(6)
            cmbrst35.Text = connection.reader.Item(5)
            GroupBox35.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow36()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        ' Read returns False once the rows are used up, and that is the loop's only exit.
        Do While connection.reader.Read
            lblp36.Text = connection.reader.Item(3)
            lblnormal36.Text = connection.reader.Item(6)
            cmbrst36.Text = connection.reader.Item(5)
            GroupBox36.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow37()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp37.Text = connection.reader.Item(3)
            lblnormal37.Text = connection.reader.Item(6)
            cmbrst37.Text = connection.reader.Item(5)
            GroupBox37.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow38()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        ' The values for slot 38 come from whichever row the provider returns last, because the
        ' pinned ascno leaves the order among matches unspecified.
        Do While connection.reader.Read
            lblp38.Text = connection.reader.Item(3)
            lblnormal38.Text = connection.reader.Item(6)
            cmbrst38.Text = connection.reader.Item(5)
            GroupBox38.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow39()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp39.Text = connection.reader.Item(3)
            lblnormal39.Text = connection.reader.Item(6)
            cmbrst39.Text = connection.reader.Item(5)
            GroupBox39.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow40()

        ' Slot 40 goes through the same shared command, reader and connection fields as every
        ' other routine here, so these routines must not run at the same time.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp40.Text = connection.reader.Item(3)
            lblnormal40.Text = connection.reader.Item(6)
            cmbrst40.Text = connection.reader.Item(5)
            GroupBox40.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow41()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp41.Text = connection.reader.Item(3)
            lblnormal41.Text = connection.reader.Item(6)
            cmbrst41.Text = connection.reader.Item(5)
            ' Show is reached only inside the loop, so GroupBox41 becomes visible only when at
            ' least one row matched.
            GroupBox41.Show()
        Loop
        connection.reader.Close()

    End Sub
    Public Sub datashow42()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp42.Text = connection.reader.Item(3)
            lblnormal42.Text = connection.reader.Item(6)
            cmbrst42.Text = connection.reader.Item(5)
            GroupBox42.Show()
        Loop
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Slot 43 is the highest slot filled here. Like every slot from 25 on, it reads lblnormal43
    ''' from ordinal 6 and leaves GroupBox43 as it was when the group has no row at ascno 43.
    ''' </summary>
    Public Sub datashow43()

        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp43.Text = connection.reader.Item(3)
            lblnormal43.Text = connection.reader.Item(6)
            cmbrst43.Text = connection.reader.Item(5)
            GroupBox43.Show()
        Loop
        ' The reader is closed at the end of the last slot routine, as in every routine here, so
        ' no read from this file remains open afterward.
        connection.reader.Close()

    End Sub

End Class
