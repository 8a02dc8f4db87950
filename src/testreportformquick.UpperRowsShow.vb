' Fills up to seventeen numbered test rows on the report form from the testnameerp table, for the
' test group whose name is shown in Label23. Each datashowN method selects the rows with that
' group name and ascno N. It copies column 3 into lblpN, column 5 into cmbrstN and column 6 into
' lblnormalN, then shows that row's group box. Each datashowNfe twin does the same but reads
' column 9 into lblnormalN. All the methods share the form-level cmd, reader and cnt fields, so
' cnt must be open and the calls must run one after another, each closing its reader before the
' next starts.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop.Excel
Imports System.IO.Directory
Imports System.IO.Path
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills row 1 from the ascno 1 row of the current group, using column 6 for lblnormal1, and
    ''' toggles the txthbper and Label5 pair. It is the only method here that closes its reader in a
    ''' Finally block.
    ''' </summary>
    Public Sub datashow1()
        '---------------------------------------------------TEST 1
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (1) & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so this value fills the one ? in the
        ' query and the @testgroupname name is only a label. Label23.Text must already hold the
        ' group name before any datashow method runs.
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        ' ExecuteReader replaces the form-level reader, so the reader from an earlier datashow
        ' call must already be closed.
        reader = cmd.ExecuteReader
        ' The Finally closes the reader even when a column conversion throws, such as a DBNull
        ' value assigned to a Text property, which raises InvalidCastException in Visual Basic.
        Try
        ' With no matching row the loop never runs, so lblp1, lblnormal1 and cmbrst1 keep their
        ' previous text and GroupBox1 keeps its previous visibility, because nothing here hides
        ' the box. With several matching rows each one overwrites the controls, so the last row
        ' read is what stays on screen.
        Do While reader.Read()
            ' Columns are read by ordinal from SELECT *, so these positions follow the table's
            ' column order. Adding or reordering columns in testnameerp changes what lands in each
            ' control of every row.
            lblp1.Text = reader(3)
            lblnormal1.Text = reader(6)
            ' Column 5 becomes the combo box's starting text for this row.
            cmbrst1.Text = reader(5)
            GroupBox1.Show()
            ' The extra txthbper and Label5 controls depend on whichever test sits in row 1. Only
            ' an exact match of the column 3 text to HAEMOGLOBIN shows them, so a different
            ' spelling or trailing spaces keep them hidden.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                ' Hiding them in the else branch clears any visibility left from an earlier group
                ' whose row 1 matched. This runs only when a row is read, so an empty result
                ' leaves both controls as they were.
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop
        Finally
        reader.Close()
        End Try
        '------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same as datashow1 except that lblnormal1 comes from column 9 instead of column 6, and the
    ''' reader is closed only after the loop finishes, with no Finally around it.
    ''' </summary>
    Public Sub datashow1fe()
        '---------------------------------------------------TEST 1
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (1) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp1.Text = reader(3)
            ' Column 9 is the only data difference from datashow1. The caller decides which of the
            ' two methods runs for row 1.
            lblnormal1.Text = reader(9)
            cmbrst1.Text = reader(5)
            GroupBox1.Show()
            ' The same exact-text toggle as in datashow1, so either variant leaves txthbper and
            ' Label5 in the same state for a given test name.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop
        ' Closing here, before the next datashow method reassigns reader, keeps a single open
        ' reader on cnt at a time.
        reader.Close()
        '------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 2 counterpart of datashow1: the ascno 2 row fills lblp2, cmbrst2 and lblnormal2 from
    ''' column 6 and shows GroupBox2, with no txthbper check.
    ''' </summary>
    Public Sub datashow2()
        ''---------------------------------------------------TEST2
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (2) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp2.Text = reader(3)
            lblnormal2.Text = reader(6)
            cmbrst2.Text = reader(5)
            ' GroupBox2 is shown only when a matching row exists. A missing ascno 2 leaves the box
            ' as it was.
            GroupBox2.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow2. It writes the same three row 2 controls and shows the same box.
    ''' </summary>
    Public Sub datashow2fe()
        ''---------------------------------------------------TEST2
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (2) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp2.Text = reader(3)
            ' Column 9 replaces column 6 for lblnormal2; the other two columns match datashow2.
            lblnormal2.Text = reader(9)
            cmbrst2.Text = reader(5)
            GroupBox2.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 3 from the ascno 3 row, column 6 for lblnormal3. If a group has ascno values 1 to 3
    ''' only, datashow4 through datashow17 find no rows and leave rows 4 to 17 untouched.
    ''' </summary>
    Public Sub datashow3()
        ''---------------------------------------------------TEST 3
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (3) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp3.Text = reader(3)
            lblnormal3.Text = reader(6)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()

        Loop
        ' The reader is closed only after a normal end of the loop.
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow3, feeding lblnormal3 from column 9.
    ''' </summary>
    Public Sub datashow3fe()
        ''---------------------------------------------------TEST 3
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (3) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp3.Text = reader(3)
            lblnormal3.Text = reader(9)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()

        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 4 from the ascno 4 row, column 6 for lblnormal4, showing GroupBox4.
    ''' </summary>
    Public Sub datashow4()
        ''---------------------------------------------------TEST4
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (4) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp4.Text = reader(3)
            lblnormal4.Text = reader(6)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        Loop
        ' Closing releases the shared reader for the next row's query on cnt.
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow4 for row 4.
    ''' </summary>
    Public Sub datashow4fe()
        ''---------------------------------------------------TEST4
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (4) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp4.Text = reader(3)
            lblnormal4.Text = reader(9)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 5 from the ascno 5 row, column 6 for lblnormal5, showing GroupBox5.
    ''' </summary>
    Public Sub datashow5()
        ''---------------------------------------------------TEST5
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (5) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp5.Text = reader(3)
            lblnormal5.Text = reader(6)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()


        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow5 for row 5.
    ''' </summary>
    Public Sub datashow5fe()
        ''---------------------------------------------------TEST5
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (5) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp5.Text = reader(3)
            lblnormal5.Text = reader(9)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()


        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 6 from the ascno 6 row, column 6 for lblnormal6, showing GroupBox6.
    ''' </summary>
    Public Sub datashow6()
        ''---------------------------------------------------TEST6
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (6) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp6.Text = reader(3)
            lblnormal6.Text = reader(6)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()

        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow6 for row 6.
    ''' </summary>
    Public Sub datashow6fe()
        ''---------------------------------------------------TEST6
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (6) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp6.Text = reader(3)
            lblnormal6.Text = reader(9)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()

        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 7 from the ascno 7 row, column 6 for lblnormal7, showing GroupBox7.
    ''' </summary>
    Public Sub datashow7()
        ''---------------------------------------------------TEST7
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (7) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp7.Text = reader(3)
            lblnormal7.Text = reader(6)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()

        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow7 for row 7.
    ''' </summary>
    Public Sub datashow7fe()
        ''---------------------------------------------------TEST7
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (7) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp7.Text = reader(3)
            lblnormal7.Text = reader(9)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()

        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 8 from the ascno 8 row, column 6 for lblnormal8, showing GroupBox8.
    ''' </summary>
    Public Sub datashow8()
        ''---------------------------------------------------TEST8
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (8) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp8.Text = reader(3)
            lblnormal8.Text = reader(6)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow8 for row 8.
    ''' </summary>
    Public Sub datashow8fe()
        ''---------------------------------------------------TEST8
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (8) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp8.Text = reader(3)
            lblnormal8.Text = reader(9)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 9 from the ascno 9 row, column 6 for lblnormal9.
    ''' </summary>
    Public Sub datashow9()
        ''---------------------------------------------------TEST9
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (9) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp9.Text = reader(3)
            lblnormal9.Text = reader(6)
            cmbrst9.Text = reader(5)
            ' Row 9's box is GroupBox99, not GroupBox9. Any change to the row 9 controls must keep
            ' this pairing.
            GroupBox99.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow9, also showing GroupBox99.
    ''' </summary>
    Public Sub datashow9fe()
        ''---------------------------------------------------TEST9
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (9) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp9.Text = reader(3)
            ' Here both the row number and the column ordinal are 9; the 9 in reader(9) is the
            ' column, not the row.
            lblnormal9.Text = reader(9)
            cmbrst9.Text = reader(5)
            GroupBox99.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 10 from the ascno 10 row, column 6 for lblnormal10.
    ''' </summary>
    Public Sub datashow10()
        ''---------------------------------------------------TEST10
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (10) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp10.Text = reader(3)
            lblnormal10.Text = reader(6)
            cmbrst10.Text = reader(5)
            ' Row 10 pairs with GroupBox1010. The box names from row 9 onward do not follow the
            ' plain GroupBoxN pattern, except for rows 12 and 17.
            GroupBox1010.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow10, showing GroupBox1010.
    ''' </summary>
    Public Sub datashow10fe()
        ''---------------------------------------------------TEST10
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (10) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp10.Text = reader(3)
            lblnormal10.Text = reader(9)
            cmbrst10.Text = reader(5)
            GroupBox1010.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 11 from the ascno 11 row, column 6 for lblnormal11, showing GroupBox1111.
    ''' </summary>
    Public Sub datashow11()
        ''---------------------------------------------------TEST11
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (11) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp11.Text = reader(3)
            lblnormal11.Text = reader(6)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow11 for row 11.
    ''' </summary>
    Public Sub datashow11fe()
        ''---------------------------------------------------TEST11
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (11) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp11.Text = reader(3)
            lblnormal11.Text = reader(9)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 12 from the ascno 12 row, column 6 for lblnormal12.
    ''' </summary>
    Public Sub datashow12()
        ''---------------------------------------------------TEST 12
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (12) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp12.Text = reader(3)
            lblnormal12.Text = reader(6)
            cmbrst12.Text = reader(5)
            ' Row 12 returns to the plain name GroupBox12.
            GroupBox12.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow12 for row 12.
    ''' </summary>
    Public Sub datashow12fe()
        ''---------------------------------------------------TEST 12
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (12) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp12.Text = reader(3)
            lblnormal12.Text = reader(9)
            cmbrst12.Text = reader(5)
            GroupBox12.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 13 from the ascno 13 row, column 6 for lblnormal13, showing GroupBox1313.
    ''' </summary>
    Public Sub datashow13()
        ''---------------------------------------------------TEST13
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (13) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp13.Text = reader(3)
            lblnormal13.Text = reader(6)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow13 for row 13.
    ''' </summary>
    Public Sub datashow13fe()
        ''---------------------------------------------------TEST13
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (13) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp13.Text = reader(3)
            lblnormal13.Text = reader(9)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 14 from the ascno 14 row, column 6 for lblnormal14, showing GroupBox1414.
    ''' </summary>
    Public Sub datashow14()
        ''---------------------------------------------------TEST14
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (14) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp14.Text = reader(3)
            lblnormal14.Text = reader(6)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow14 for row 14.
    ''' </summary>
    Public Sub datashow14fe()
        ''---------------------------------------------------TEST14
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (14) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp14.Text = reader(3)
            lblnormal14.Text = reader(9)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 15 from the ascno 15 row, column 6 for lblnormal15, showing GroupBox1515.
    ''' </summary>
    Public Sub datashow15()
        ''---------------------------------------------------TEST15
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (15) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp15.Text = reader(3)
            lblnormal15.Text = reader(6)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow15 for row 15.
    ''' </summary>
    Public Sub datashow15fe()
        ''---------------------------------------------------TEST15
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (15) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp15.Text = reader(3)
            lblnormal15.Text = reader(9)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 16 from the ascno 16 row, column 6 for lblnormal16, showing GroupBox1616.
    ''' </summary>
    Public Sub datashow16()
        ''---------------------------------------------------TEST16
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (16) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp16.Text = reader(3)
            lblnormal16.Text = reader(6)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow16 for row 16.
    ''' </summary>
    Public Sub datashow16fe()
        ''---------------------------------------------------TEST16
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (16) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp16.Text = reader(3)
            lblnormal16.Text = reader(9)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Row 17, the last row these methods fill, from the ascno 17 row with column 6 for
    ''' lblnormal17. A test with ascno above 17 has no method here and never reaches the form.
    ''' </summary>
    Public Sub datashow17()
        ''---------------------------------------------------TEST17
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (17) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp17.Text = reader(3)
            lblnormal17.Text = reader(6)
            cmbrst17.Text = reader(5)
            ' Row 17 uses the plain name GroupBox17.
            GroupBox17.Show()
        Loop
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Column 9 twin of datashow17, the last of the column 9 methods.
    ''' </summary>
    Public Sub datashow17fe()
        ''---------------------------------------------------TEST17
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & (17) & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            lblp17.Text = reader(3)
            lblnormal17.Text = reader(9)
            cmbrst17.Text = reader(5)
            GroupBox17.Show()
        Loop
        ' After this close no reader from these methods stays open on cnt, provided every earlier
        ' call also ended normally.
        reader.Close()
        ''------------------------------------------------------------------------------
    End Sub
End Class
