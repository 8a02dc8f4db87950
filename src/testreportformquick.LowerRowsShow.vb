' Fills numbered result rows 18 to 44 of the form from the testnameerp table, one method per row.
' Each method runs a query for the test group in Label23.Text and one fixed ascno, then copies
' column 3 into the row's lblp label, column 5 into its cmbrst combo box and column 6 into its
' lblnormal label, and shows the row's GroupBox. The "fe" variants exist only for rows 18 to 24
' and differ in one way: they read lblnormal from column 9 instead of column 6. All methods reuse
' the form's shared cmd and reader fields over the connection cnt. So cnt must be open before any
' call, and each reader is closed before the next method replaces it.
Imports System.Data.OleDb
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads row 18. The query and the copying use only the form's current state; nothing is passed
    ''' in or returned.
    ''' </summary>
    Public Sub datashow18()
        ' The row number is joined into the SQL as a literal, so 18 yields "ascno=18". Only the
        ' group name travels as a parameter. Because every returned row has the same ascno, the
        ' ORDER BY clause does not decide which of several matching rows is read last.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        ' OleDb binds "?" placeholders by position, not by name. This single value fills the one
        ' placeholder in testgroupname=?. AddWithValue takes its type from the label's string, so
        ' the match is a text comparison against testgroupname.
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        ' Only this method wraps the read loop in Try/Finally. An exception while assigning a
        ' value therefore still reaches the Close below.
        Try
        ' With no matching row the loop body never runs: the labels keep their earlier text and
        ' GroupBox18 keeps its previous visibility. With several matching rows, each one
        ' overwrites the controls, so the last row read is what appears.
        While reader.Read
            ' Columns are read by ordinal from select *. Inserting or reordering columns in
            ' testnameerp changes which field lands in each control on every row 18 to 44.
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(6)
            ' The combo box receives column 5 as its Text, so the stored value appears even if it
            ' is not one of the box's list items.
            cmbrst18.Text = reader.Item(5)
            ' Show runs once per matching row, which is harmless because showing an already
            ' visible group box changes nothing.
            GroupBox18.Show()
        End While
        Finally
            ' Closing here frees the shared reader field before the next datashow method assigns a
            ' new reader to it.
            reader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Row 18 again, with column 9 as the normal value instead of column 6. If both datashow18 and
    ''' datashow18fe run, lblnormal18 keeps the text from whichever ran last. The other two controls
    ''' get the same columns either way.
    ''' </summary>
    Public Sub datashow18fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(9)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
        End While
        ' As in every method after datashow18, Close is a plain statement after the loop rather
        ' than in a Finally block.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 19, using the column-6 normal value. It has the same query shape as datashow18 with 19
    ''' as the literal ascno.
    ''' </summary>
    Public Sub datashow19()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart of datashow19. The same rule holds: whichever of the pair runs last
    ''' sets lblnormal19.
    ''' </summary>
    Public Sub datashow19fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 20, column-6 form. Only the literal ascno and the control suffix differ from row 19.
    ''' </summary>
    Public Sub datashow20()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart for row 20.
    ''' </summary>
    Public Sub datashow20fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 21, column-6 form.
    ''' </summary>
    Public Sub datashow21()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart for row 21.
    ''' </summary>
    Public Sub datashow21fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 22, column-6 form.
    ''' </summary>
    Public Sub datashow22()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart for row 22.
    ''' </summary>
    Public Sub datashow22fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 23, column-6 form.
    ''' </summary>
    Public Sub datashow23()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart for row 23.
    ''' </summary>
    Public Sub datashow23fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 24, the last row that has both forms.
    ''' </summary>
    Public Sub datashow24()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Column-9 counterpart for row 24. It is the last "fe" method, so column 9 never reaches rows
    ''' 25 to 44.
    ''' </summary>
    Public Sub datashow24fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' From row 25 to row 44 each row has a single method, and lblnormal always comes from column
    ''' 6.
    ''' </summary>
    Public Sub datashow25()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp25.Text = reader.Item(3)
            ' For a group whose column-9 value is wanted, rows from 25 on still show column 6
            ' because no alternative method exists for them.
            lblnormal25.Text = reader.Item(6)
            cmbrst25.Text = reader.Item(5)
            GroupBox25.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow26()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 27 follows the identical pattern: literal ascno 27, group name from Label23.Text,
    ''' controls suffixed 27.
    ''' </summary>
    Public Sub datashow27()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 28. Changing the shared column layout means editing this same set of ordinals in every
    ''' method, since nothing is factored out.
    ''' </summary>
    Public Sub datashow28()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp28.Text = reader.Item(3)
            lblnormal28.Text = reader.Item(6)
            cmbrst28.Text = reader.Item(5)
            GroupBox28.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow29()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 30. As with every row, a group box that an earlier call made visible stays visible if
    ''' this query now finds nothing.
    ''' </summary>
    Public Sub datashow30()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp30.Text = reader.Item(3)
            lblnormal30.Text = reader.Item(6)
            cmbrst30.Text = reader.Item(5)
            GroupBox30.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow31()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 32, with the same query and copying pattern.
    ''' </summary>
    Public Sub datashow32()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp32.Text = reader.Item(3)
            lblnormal32.Text = reader.Item(6)
            cmbrst32.Text = reader.Item(5)
            GroupBox32.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow33()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp33.Text = reader.Item(3)
            lblnormal33.Text = reader.Item(6)
            cmbrst33.Text = reader.Item(5)
            GroupBox33.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow34()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 35, with the same query and copying pattern.
    ''' </summary>
    Public Sub datashow35()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp35.Text = reader.Item(3)
            lblnormal35.Text = reader.Item(6)
            cmbrst35.Text = reader.Item(5)
            GroupBox35.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow36()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp36.Text = reader.Item(3)
            lblnormal36.Text = reader.Item(6)
            cmbrst36.Text = reader.Item(5)
            GroupBox36.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow37()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp37.Text = reader.Item(3)
            lblnormal37.Text = reader.Item(6)
            cmbrst37.Text = reader.Item(5)
            GroupBox37.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow38()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp38.Text = reader.Item(3)
            lblnormal38.Text = reader.Item(6)
            cmbrst38.Text = reader.Item(5)
            GroupBox38.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow39()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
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
    ''' Row 40, with the same query and copying pattern.
    ''' </summary>
    Public Sub datashow40()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp40.Text = reader.Item(3)
            lblnormal40.Text = reader.Item(6)
            cmbrst40.Text = reader.Item(5)
            GroupBox40.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow41()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp41.Text = reader.Item(3)
            lblnormal41.Text = reader.Item(6)
            cmbrst41.Text = reader.Item(5)
            GroupBox41.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow42()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp42.Text = reader.Item(3)
            lblnormal42.Text = reader.Item(6)
            cmbrst42.Text = reader.Item(5)
            GroupBox42.Show()
        End While
        reader.Close()
    End Sub
    Public Sub datashow43()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp43.Text = reader.Item(3)
            lblnormal43.Text = reader.Item(6)
            cmbrst43.Text = reader.Item(5)
            GroupBox43.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 44 is the highest row filled. An ascno above 44 in testnameerp has no method here and is
    ''' never shown.
    ''' </summary>
    Public Sub datashow44()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", Label23.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblp44.Text = reader.Item(3)
            lblnormal44.Text = reader.Item(6)
            cmbrst44.Text = reader.Item(5)
            GroupBox44.Show()
        End While
        ' After this Close, the shared reader field still refers to the closed reader until
        ' another method replaces it.
        reader.Close()
    End Sub
End Class
