' Fills numbered parameter rows on the report form from the testnameerp table for the group named
' in lbltestname, with one loader per row. Each loader queries one ascno on the shared connection
' cnt. It copies the parameter name, the default result and a normal range into that row's label,
' combo box and range label, then shows the row's group box. The families differ in the range
' column: 12 for malechild rows 47 and 48, 9 for fe rows 25 to 31, and 15 for femalechaild rows 1
' to 17. All loaders reuse the form fields cmd and reader, and most read lblp1, so call order
' matters.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Color
Imports System.Drawing.Printing
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads parameter 47 of the group named in lbltestname into row 47, taking the normal range
    ''' from column 12. cnt must already be open, since ExecuteReader fails on a closed connection.
    ''' </summary>
    Sub datashow47malechild()
        ' Only ascno is joined into the SQL text, and here it is always an integer literal. The
        ' group name is passed through the parameter below.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so this must stay the only parameter,
        ' matching the single "?" in the query.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        ' If no row matches, the row-47 controls keep their earlier text and GroupBox47 is not
        ' shown here. If several rows match, each one overwrites the last, so the last row read
        ' wins.
        While (reader.Read)
            ' Every loader reads the parameter name from column 3 and the default result from
            ' column 5. A DBNull in any column read makes the string assignment throw
            ' InvalidCastException, and reader.Close is then skipped.
            lblp47.Text = reader.Item(3)

            ' Item takes a zero-based ordinal into the select * result, so these indexes follow
            ' the table's physical column order. Inserting or reordering columns in testnameerp
            ' would shift the name, result and range read by every loader at once.
            lblnormal47.Text = reader.Item(12)
            ' The Object returned by Item is converted to String implicitly, so a numeric value in
            ' column 5 appears in its ordinary text form as the combo box's displayed text.
            cmbrst47.Text = reader.Item(5)
            ' No loader here hides a group box. A row made visible for one group therefore stays
            ' visible after switching to a group where the same loader finds no matching row.
            GroupBox47.Show()
            ' This checks lblp1, the group's first parameter, not lblp47. The haemoglobin field
            ' therefore matches the current group only once lblp1 has been loaded for it, as
            ' datashow1femalechaild does.
            If (lblp1.Text = "HAEMOGLOBIN") Then
                ' Under the default Option Compare Binary the test is case-sensitive, so only the
                ' exact upper-case text in lblp1 reaches this branch.
                txthbper.Show()
                Label5.Show()
            Else
                ' Every checking loader sets both controls one way or the other. Their final
                ' visibility therefore comes from the last such loader that read at least one row,
                ' and a loader whose query returns nothing leaves them as they were.
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' cmd and reader are form fields that every loader replaces. Closing the reader before
        ' returning leaves nothing open on cnt when the next loader runs.
        reader.Close()
    End Sub

    ''' <summary>
    ''' Same steps as datashow47malechild, for row 48 and its own controls, with the range also from
    ''' column 12.
    ''' </summary>
    Sub datashow48malechild()
        ' For group text G the command text becomes select * from testnameerp where
        ' testgroupname=? and ascno=48  order by ascno asc. G is sent separately as the value of
        ' the single placeholder, so quote characters in the group name do not change the
        ' statement.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' Rows 47 and 48 both take their range from column 12, so a change to that index has to be
        ' made in both loaders to keep the rows consistent.
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp48.Text = reader.Item(3)

            lblnormal48.Text = reader.Item(12)
            cmbrst48.Text = reader.Item(5)
            GroupBox48.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Close runs even when the loop read nothing, so a row that is absent from the group still
        ' releases its reader before the next loader reuses the field.
        reader.Close()
    End Sub

    ''' <summary>
    ''' The fe loaders for rows 25 to 31 read the normal range from column 9. Unlike the other
    ''' loaders, they never change the visibility of txthbper or Label5.
    ''' </summary>
    Sub datashow25fe()
        ' With ascno fixed in the WHERE clause, every returned row has the same ascno, so the
        ' ORDER BY does not decide which of several matching rows is read last. Duplicate ascno
        ' values within a group leave the shown row up to the database.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp25.Text = reader.Item(3)


            ' Column 9 is one of three range columns used in this class. A new row added to this
            ' family must read 9, not the 12 or 15 used by the other families, or it would show a
            ' different column's value.
            lblnormal25.Text = reader.Item(9)
            cmbrst25.Text = reader.Item(5)
            ' These loaders skip the haemoglobin check. Calling one of them last keeps whatever
            ' visibility the previous checking loader set.
            GroupBox25.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row n reads ascno n, so the form row and the database order number must agree. This loader
    ''' differs from datashow25fe only in the literal 26 and the row-26 controls.
    ''' </summary>
    Sub datashow26fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp26.Text = reader.Item(3)


            lblnormal26.Text = reader.Item(9)
            cmbrst26.Text = reader.Item(5)
            GroupBox26.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same steps as datashow25fe with ascno 27. Only the literal and the control suffix change,
    ''' and the range still comes from column 9.
    ''' </summary>
    Sub datashow27fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp27.Text = reader.Item(3)


            lblnormal27.Text = reader.Item(9)
            cmbrst27.Text = reader.Item(5)
            GroupBox27.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same steps as datashow25fe with ascno 28 and the row-28 controls.
    ''' </summary>
    Sub datashow28fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp28.Text = reader.Item(3)


            lblnormal28.Text = reader.Item(9)
            cmbrst28.Text = reader.Item(5)
            GroupBox28.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same steps as datashow25fe with ascno 29. A group with no row at ascno 29 leaves GroupBox29
    ''' and its texts untouched.
    ''' </summary>
    Sub datashow29fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp29.Text = reader.Item(3)


            lblnormal29.Text = reader.Item(9)
            cmbrst29.Text = reader.Item(5)
            GroupBox29.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same steps as datashow25fe with ascno 30 and the row-30 controls.
    ''' </summary>
    Sub datashow30fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp30.Text = reader.Item(3)


            lblnormal30.Text = reader.Item(9)
            cmbrst30.Text = reader.Item(5)
            GroupBox30.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' ascno 31 is the highest number this family loads, and it still reads the range from column
    ''' 9.
    ''' </summary>
    Sub datashow31fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp31.Text = reader.Item(3)


            lblnormal31.Text = reader.Item(9)
            cmbrst31.Text = reader.Item(5)
            GroupBox31.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 1 sets lblp1, which every loader with a haemoglobin check compares against. Those checks
    ''' only reflect the current group after this has run for it.
    ''' </summary>
    Sub datashow1femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp1.Text = reader.Item(3)
            ' The femalechaild loaders read the normal range from column 15, where the malechild
            ' loaders use column 12 and the fe loaders column 9.
            lblnormal1.Text = reader.Item(15)
            cmbrst1.Text = reader.Item(5)
            GroupBox1.Show()
            ' Here lblp1 was set from this same row just above, so the check looks at the
            ' parameter being loaded. The other loaders reuse whatever value lblp1 already holds.
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' From row 2 on, the check compares lblp1 rather than the loader's own label. Calling
    ''' datashow1femalechaild afterwards re-decides the haemoglobin controls from row 1 alone.
    ''' </summary>
    Sub datashow2femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp2.Text = reader.Item(3)
            lblnormal2.Text = reader.Item(15)
            cmbrst2.Text = reader.Item(5)
            GroupBox2.Show()
            ' Example: for a group whose ascno 1 row holds HAEMOGLOBIN in column 3,
            ' datashow1femalechaild shows txthbper and Label5. Rows 2 to 17 then keep them shown,
            ' since each sees the same lblp1.
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow3femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp3.Text = reader.Item(3)
            lblnormal3.Text = reader.Item(15)
            cmbrst3.Text = reader.Item(5)
            GroupBox3.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow4femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp4.Text = reader.Item(3)
            lblnormal4.Text = reader.Item(15)
            cmbrst4.Text = reader.Item(5)
            GroupBox4.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Each femalechaild loader writes only its own row's three controls and group box. Apart from
    ''' the shared lblp1 check, the rows can be loaded in any order without affecting each other.
    ''' </summary>
    Sub datashow5femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp5.Text = reader.Item(3)
            lblnormal5.Text = reader.Item(15)
            cmbrst5.Text = reader.Item(5)
            GroupBox5.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow6femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp6.Text = reader.Item(3)
            lblnormal6.Text = reader.Item(15)
            cmbrst6.Text = reader.Item(5)
            GroupBox6.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Same steps as the other femalechaild loaders with ascno 7. The range comes from column 15
    ''' and the result from column 5.
    ''' </summary>
    Sub datashow7femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp7.Text = reader.Item(3)
            lblnormal7.Text = reader.Item(15)
            cmbrst7.Text = reader.Item(5)
            GroupBox7.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow8femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp8.Text = reader.Item(3)

            lblnormal8.Text = reader.Item(15)
            cmbrst8.Text = reader.Item(5)
            GroupBox8.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' From row 9 on, the group box name no longer follows the plain GroupBoxN pattern. The label
    ''' and combo names for the same row still do, so the two naming schemes must be matched by
    ''' hand.
    ''' </summary>
    Sub datashow9femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp9.Text = reader.Item(3)

            lblnormal9.Text = reader.Item(15)
            cmbrst9.Text = reader.Item(5)
            ' Row 9 shows GroupBox99. Rows 10, 11 and 13 to 16 likewise use doubled names such as
            ' GroupBox1010, while rows 12 and 17 use GroupBox12 and GroupBox17.
            GroupBox99.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow10femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp10.Text = reader.Item(3)

            lblnormal10.Text = reader.Item(15)
            cmbrst10.Text = reader.Item(5)
            ' The box name doubles the row number while lblp10 and cmbrst10 do not. A search for
            ' GroupBox10 will therefore not find the box this row shows.
            GroupBox1010.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp11.Text = reader.Item(3)

            lblnormal11.Text = reader.Item(15)
            cmbrst11.Text = reader.Item(5)
            GroupBox1111.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Row 12 keeps the plain box name, so GroupBox12, lblp12 and cmbrst12 all share the same
    ''' number.
    ''' </summary>
    Sub datashow12femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp12.Text = reader.Item(3)

            lblnormal12.Text = reader.Item(15)
            cmbrst12.Text = reader.Item(5)
            GroupBox12.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow13femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp13.Text = reader.Item(3)

            lblnormal13.Text = reader.Item(15)
            cmbrst13.Text = reader.Item(5)
            GroupBox1313.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow14femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp14.Text = reader.Item(3)

            lblnormal14.Text = reader.Item(15)
            cmbrst14.Text = reader.Item(5)
            GroupBox1414.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' For group text G this reads only rows where testgroupname equals G and ascno is 15. Rows of
    ''' other groups with ascno 15 are ignored, as are G's rows at other ascno values.
    ''' </summary>
    Sub datashow15femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp15.Text = reader.Item(3)

            lblnormal15.Text = reader.Item(15)
            cmbrst15.Text = reader.Item(5)
            GroupBox1515.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow16femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp16.Text = reader.Item(3)

            lblnormal16.Text = reader.Item(15)
            cmbrst16.Text = reader.Item(5)
            ' Row 16 shows the doubled name GroupBox1616, like rows 13 to 15.
            GroupBox1616.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Loading every femalechaild row for one group takes seventeen calls. Each is a separate query
    ''' on cnt that opens and closes its own reader.
    ''' </summary>
    Sub datashow17femalechaild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            lblp17.Text = reader.Item(3)

            lblnormal17.Text = reader.Item(15)
            cmbrst17.Text = reader.Item(5)
            ' Row 17 returns to a plain box name, matching lblp17 and cmbrst17.
            GroupBox17.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' This Close, like the ones before it, is reached only if no read or assignment in the
        ' loop throws.
        reader.Close()
    End Sub

End Class
