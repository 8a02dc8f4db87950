' Fills the controls for rows 17 through 43 of the current test group on the report form, with one
' method per row number. Each method runs an OleDb query on cnt against testnameerp, filtering by
' the group name in lbltestname and a fixed ascno. For every matching row it copies column 3 into
' lblpN, column 5 into cmbrstN and a reference column into lblnormalN, then shows GroupBoxN.
' Methods ending in fe read that reference text from column 9, and the others read column 6. Row
' 17 has only the fe form, rows 18 to 24 have both, and rows 25 to 43 have only the column 6 form.
' Every method reuses the same cmd and reader variables, so one call must finish and close its
' reader before the next starts.
Imports System.Data.OleDb

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows row 17 using column 9 for lblnormal17. Unlike its siblings it closes the reader in a
    ''' Finally block, so the reader is released even when copying a field throws. That happens, for
    ''' example, when a selected column holds DBNull and the conversion to String for Text fails.
    ''' </summary>
    Public Sub datashow17fe()

        ' OleDb matches the ? placeholder by position, so the name passed to AddWithValue is not
        ' used for matching and only the order of added parameters counts. The row number is
        ' concatenated as a literal, so the text ends in ascno=17  order by ascno asc.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        ' lbltestname.Text is read at call time, so it must already hold the current group name
        ' before this method runs.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader stores the result in the shared reader, which keeps cnt busy until the
        ' Close in the Finally below.
        reader = cmd.ExecuteReader
        Try
        ' If several rows match, each pass overwrites the same controls, so the last row read
        ' wins. If none match, Show is never called, GroupBox17 keeps its current visibility, and
        ' the labels keep whatever text they had.
        While reader.Read
            ' Columns are read by ordinal from select *, so the mapping depends on the column
            ' order of testnameerp; adding or reordering table columns shifts what each control
            ' receives.
            lblp17.Text = reader.Item(3)
            ' This is the column 9 reference text that marks the fe form. The other forms put
            ' column 6 into the same kind of label.
            lblnormal17.Text = reader.Item(9)
            cmbrst17.Text = reader.Item(5)
            ' Show runs inside the loop, so the group box becomes visible only after at least one
            ' matching row has been read.
            GroupBox17.Show()
        End While
        Finally
            reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Row 18 in the column 6 form. It issues the same query as datashow18fe and fills the same
    ''' controls, so whichever of the pair runs last decides the reference text shown.
    ''' </summary>
    Public Sub datashow18()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp18.Text = reader.Item(3)
            ' Column 6 supplies the reference text here, while datashow18fe writes column 9 into
            ' this label.
            lblnormal18.Text = reader.Item(6)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
        End While
        ' The reader has to be closed before the next datashow call executes a command on cnt,
        ' because an open reader keeps the connection busy.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 18 in the column 9 form. If it runs after datashow18, lblnormal18 ends up showing column
    ''' 9.
    ''' </summary>
    Public Sub datashow18fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(9)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 19 in the column 6 form. A matching row fills lblp19, lblnormal19 and cmbrst19 and shows
    ''' GroupBox19.
    ''' </summary>
    Public Sub datashow19()

        ' The concatenation gives ascno=19, so every returned row has that same ascno and the
        ' ORDER BY does not change which row is read last.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp19.Text = reader.Item(3)
            lblnormal19.Text = reader.Item(6)
            cmbrst19.Text = reader.Item(5)
            GroupBox19.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 19 with the reference text taken from column 9 instead of 6. It overwrites the same
    ''' three controls as datashow19.
    ''' </summary>
    Public Sub datashow19fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp19.Text = reader.Item(3)
            lblnormal19.Text = reader.Item(9)
            cmbrst19.Text = reader.Item(5)
            GroupBox19.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 20 in the column 6 form. It shares its controls, the set ending in 20, with
    ''' datashow20fe.
    ''' </summary>
    Public Sub datashow20()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp20.Text = reader.Item(3)
            lblnormal20.Text = reader.Item(6)
            cmbrst20.Text = reader.Item(5)
            GroupBox20.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Column 9 counterpart of datashow20. Only the ordinal read into lblnormal20 differs.
    ''' </summary>
    Public Sub datashow20fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp20.Text = reader.Item(3)
            lblnormal20.Text = reader.Item(9)
            cmbrst20.Text = reader.Item(5)
            GroupBox20.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 21 in the column 6 form. GroupBox21 is shown once a row with ascno 21 in the current
    ''' group is read.
    ''' </summary>
    Public Sub datashow21()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp21.Text = reader.Item(3)
            lblnormal21.Text = reader.Item(6)
            cmbrst21.Text = reader.Item(5)
            GroupBox21.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 21 in the column 9 form. It assigns a fresh command to the shared cmd variable,
    ''' replacing whatever an earlier call left there.
    ''' </summary>
    Public Sub datashow21fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp21.Text = reader.Item(3)
            lblnormal21.Text = reader.Item(9)
            cmbrst21.Text = reader.Item(5)
            GroupBox21.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 22 in the column 6 form, filling the controls ending in 22.
    ''' </summary>
    Public Sub datashow22()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp22.Text = reader.Item(3)
            lblnormal22.Text = reader.Item(6)
            cmbrst22.Text = reader.Item(5)
            GroupBox22.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 22 in the column 9 form. It differs from datashow22 only in the reference column.
    ''' </summary>
    Public Sub datashow22fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp22.Text = reader.Item(3)
            lblnormal22.Text = reader.Item(9)
            cmbrst22.Text = reader.Item(5)
            GroupBox22.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 23 in the column 6 form.
    ''' </summary>
    Public Sub datashow23()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp23.Text = reader.Item(3)
            lblnormal23.Text = reader.Item(6)
            cmbrst23.Text = reader.Item(5)
            GroupBox23.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 23 in the column 9 form. It writes into lblnormal23, the same label datashow23 fills
    ''' from column 6.
    ''' </summary>
    Public Sub datashow23fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp23.Text = reader.Item(3)
            lblnormal23.Text = reader.Item(9)
            cmbrst23.Text = reader.Item(5)
            GroupBox23.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 24 in the column 6 form, the highest row number that also has a column 9 counterpart
    ''' here.
    ''' </summary>
    Public Sub datashow24()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp24.Text = reader.Item(3)
            lblnormal24.Text = reader.Item(6)
            cmbrst24.Text = reader.Item(5)
            GroupBox24.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 24 in the column 9 form, the last of the fe methods.
    ''' </summary>
    Public Sub datashow24fe()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp24.Text = reader.Item(3)
            lblnormal24.Text = reader.Item(9)
            cmbrst24.Text = reader.Item(5)
            GroupBox24.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 25 in the column 6 form. From here through row 43 each row has only this form, so
    ''' lblnormal always receives column 6.
    ''' </summary>
    Public Sub datashow25()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        ' AddWithValue takes its parameter type from the String in the label, so testgroupname is
        ' compared as text.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp25.Text = reader.Item(3)
            lblnormal25.Text = reader.Item(6)
            cmbrst25.Text = reader.Item(5)
            GroupBox25.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 26: the query ends in ascno=26, and a matching row fills the controls ending in 26.
    ''' </summary>
    Public Sub datashow26()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp26.Text = reader.Item(3)
            lblnormal26.Text = reader.Item(6)
            cmbrst26.Text = reader.Item(5)
            GroupBox26.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 27, following the same column mapping of 3, 6 and 5.
    ''' </summary>
    Public Sub datashow27()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp27.Text = reader.Item(3)
            lblnormal27.Text = reader.Item(6)
            cmbrst27.Text = reader.Item(5)
            GroupBox27.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 28. With no matching row, GroupBox28 keeps its current visibility.
    ''' </summary>
    Public Sub datashow28()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp28.Text = reader.Item(3)
            lblnormal28.Text = reader.Item(6)
            cmbrst28.Text = reader.Item(5)
            GroupBox28.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 29, filling lblp29, lblnormal29 and cmbrst29.
    ''' </summary>
    Public Sub datashow29()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp29.Text = reader.Item(3)
            lblnormal29.Text = reader.Item(6)
            cmbrst29.Text = reader.Item(5)
            GroupBox29.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 30, built the same way with ascno=30 in the SQL text.
    ''' </summary>
    Public Sub datashow30()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp30.Text = reader.Item(3)
            lblnormal30.Text = reader.Item(6)
            cmbrst30.Text = reader.Item(5)
            GroupBox30.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 31, column 6 form.
    ''' </summary>
    Public Sub datashow31()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp31.Text = reader.Item(3)
            lblnormal31.Text = reader.Item(6)
            cmbrst31.Text = reader.Item(5)
            GroupBox31.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 32. If the group has duplicate ascno 32 rows, the last one read is what stays on screen.
    ''' </summary>
    Public Sub datashow32()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp32.Text = reader.Item(3)
            lblnormal32.Text = reader.Item(6)
            cmbrst32.Text = reader.Item(5)
            GroupBox32.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 33, column 6 form.
    ''' </summary>
    Public Sub datashow33()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp33.Text = reader.Item(3)
            lblnormal33.Text = reader.Item(6)
            cmbrst33.Text = reader.Item(5)
            GroupBox33.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 34, column 6 form.
    ''' </summary>
    Public Sub datashow34()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp34.Text = reader.Item(3)
            lblnormal34.Text = reader.Item(6)
            cmbrst34.Text = reader.Item(5)
            GroupBox34.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 35, column 6 form.
    ''' </summary>
    Public Sub datashow35()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp35.Text = reader.Item(3)
            lblnormal35.Text = reader.Item(6)
            cmbrst35.Text = reader.Item(5)
            GroupBox35.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 36, column 6 form.
    ''' </summary>
    Public Sub datashow36()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp36.Text = reader.Item(3)
            lblnormal36.Text = reader.Item(6)
            cmbrst36.Text = reader.Item(5)
            GroupBox36.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 37, column 6 form.
    ''' </summary>
    Public Sub datashow37()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp37.Text = reader.Item(3)
            lblnormal37.Text = reader.Item(6)
            cmbrst37.Text = reader.Item(5)
            GroupBox37.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 38, column 6 form.
    ''' </summary>
    Public Sub datashow38()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' reader.Item returns Object, and VB converts it to String when it is assigned to
            ' Text.
            lblp38.Text = reader.Item(3)
            lblnormal38.Text = reader.Item(6)
            cmbrst38.Text = reader.Item(5)
            GroupBox38.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 39, column 6 form.
    ''' </summary>
    Public Sub datashow39()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp39.Text = reader.Item(3)
            lblnormal39.Text = reader.Item(6)
            cmbrst39.Text = reader.Item(5)
            GroupBox39.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 40, column 6 form.
    ''' </summary>
    Public Sub datashow40()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp40.Text = reader.Item(3)
            lblnormal40.Text = reader.Item(6)
            cmbrst40.Text = reader.Item(5)
            GroupBox40.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 41, column 6 form.
    ''' </summary>
    Public Sub datashow41()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp41.Text = reader.Item(3)
            lblnormal41.Text = reader.Item(6)
            cmbrst41.Text = reader.Item(5)
            GroupBox41.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 42, column 6 form.
    ''' </summary>
    Public Sub datashow42()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp42.Text = reader.Item(3)
            lblnormal42.Text = reader.Item(6)
            cmbrst42.Text = reader.Item(5)
            GroupBox42.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 43 is the highest row handled here. Like the others, it leaves GroupBox43 unchanged when
    ''' the group has no row with ascno 43.
    ''' </summary>
    Public Sub datashow43()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp43.Text = reader.Item(3)
            lblnormal43.Text = reader.Item(6)
            cmbrst43.Text = reader.Item(5)
            GroupBox43.Show()
        End While
        ' Closing here releases cnt for whatever query the form runs next.
        reader.Close()
    End Sub
End Class
