' Fills result slots 23 to 46 of the test report form from the testnameerp table over the OleDb
' connection cnt, with one method per slot. Each method selects the rows whose testgroupname
' equals lbltestname.Text and whose ascno equals its slot number. It copies columns 3, 12 and 5
' into that slot's lblp, lblnormal and cmbrst controls and shows its GroupBox. All of them reuse
' the same cmd and reader members, so each call must finish and close its reader before the next
' one runs. Every matching row also sets the visibility of txthbper and Label5 from lblp1.Text.
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads slot 23. For example, with lbltestname.Text set to CBC, the command text becomes
    ''' select * from testnameerp where testgroupname=? and ascno=23 order by ascno asc, and CBC is
    ''' bound to the single placeholder.
    ''' </summary>
    Public Sub datashow23malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 23 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so @testgroupname is only a label. This
        ' value fills the one ? in the text, and adding another ? before it would shift the
        ' binding.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader needs cnt to be open. It throws if the connection is closed or if another
        ' reader on the same connection is still open.
        reader = cmd.ExecuteReader

        ' With no matching row the body never runs, so the slot's controls keep their earlier text
        ' and GroupBox23 keeps its earlier visibility. With several matching rows each one
        ' overwrites the last, and the final row read is what stays on screen.
        Do While reader.Read = True

            ' The indexes are positions in the select * result, so they follow the table's column
            ' order. Reordering or inserting columns in testnameerp moves which values land in
            ' these controls. A DBNull in column 3, 5 or 12 cannot convert to String and throws.
            lblp23.Text = reader(3)
            lblnormal23.Text = reader(12)
            cmbrst23.Text = reader(5)
            GroupBox23.Show()
            ' The test reads lblp1, not lblp23, so the outcome is the same in every slot method.
            ' It runs only when a row is found, so the last method that finds a row decides
            ' whether txthbper and Label5 end up shown.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop

        ' Closing the reader frees cnt for the next slot's ExecuteReader, which would otherwise
        ' throw because a reader is still open on the connection.
        reader.Close()
    End Sub

    ''' <summary>
    ''' cmd is reassigned here, so after this method returns, cmd holds the slot-24 query rather
    ''' than whichever command ran before.
    ''' </summary>
    Public Sub datashow24malechild()

        ' The slot number is concatenated as a literal, so ascno=24 is fixed for this method and
        ' only the group name varies between calls.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp24.Text = reader(3)
            lblnormal24.Text = reader(12)
            cmbrst24.Text = reader(5)
            GroupBox24.Show()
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
    ''' Slot 25 reads nothing that another slot method writes. The slot methods can therefore run in
    ''' any order, and only the final state of txthbper and Label5 depends on which method runs
    ''' last.
    ''' </summary>
    Public Sub datashow25malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 25 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp25.Text = reader(3)
            lblnormal25.Text = reader(12)
            cmbrst25.Text = reader(5)
            ' Show is the only visibility change GroupBox25 gets in these methods, and nothing
            ' here hides a slot. Slots that a new test does not use have to be cleared before
            ' these calls.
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
    ''' lbltestname.Text is read afresh at each call. If it changed between slot calls, slots 23 to
    ''' 46 would be filled from different test groups.
    ''' </summary>
    Public Sub datashow26malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            ' Column 3 goes to the label, column 12 to lblnormal26 and column 5 to the combo.
            ' Every slot uses this same mapping, so changing it in one slot alone would make the
            ' slots disagree.
            lblp26.Text = reader(3)
            lblnormal26.Text = reader(12)
            cmbrst26.Text = reader(5)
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
    ''' Read = True is the same test as Read alone. Read returns False once the rows run out, and
    ''' the loop then exits.
    ''' </summary>
    Public Sub datashow27malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp27.Text = reader(3)
            lblnormal27.Text = reader(12)
            ' Setting Text writes the value as the combo's current text. The combo's item list is
            ' not touched here.
            cmbrst27.Text = reader(5)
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
    ''' AddWithValue infers the parameter type from the String it is given, so the group name is
    ''' sent as text.
    ''' </summary>
    Public Sub datashow28malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp28.Text = reader(3)
            lblnormal28.Text = reader(12)
            cmbrst28.Text = reader(5)
            GroupBox28.Show()
            ' When lblp1 reads HAEMOGLOBIN, both txthbper and Label5 are shown, and any other
            ' value hides both. The pair therefore always toggles together.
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
    ''' Example: for a group whose rows carry ascno 1 to 30, slots 29 and 30 are filled here. Slots
    ''' 31 to 46 find no rows and keep their prior state.
    ''' </summary>
    Public Sub datashow29malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp29.Text = reader(3)
            lblnormal29.Text = reader(12)
            cmbrst29.Text = reader(5)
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
    ''' Because the HAEMOGLOBIN branch reads lblp1.Text, slot 1 must already be filled for the
    ''' current test before this runs. Otherwise the choice reflects whatever lblp1 held before.
    ''' </summary>
    Public Sub datashow30malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp30.Text = reader(3)
            lblnormal30.Text = reader(12)
            cmbrst30.Text = reader(5)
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
    ''' The where clause fixes ascno at 31, so the order by on ascno cannot rank rows that share
    ''' that number. Such rows arrive in whatever order the provider returns them.
    ''' </summary>
    Public Sub datashow31malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp31.Text = reader(3)
            lblnormal31.Text = reader(12)
            cmbrst31.Text = reader(5)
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

    Public Sub datashow32malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 32 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            ' The three assignments run in turn. If column 5 fails to convert, lblp32 and
            ' lblnormal32 are already updated for this row while cmbrst32 keeps its old text.
            lblp32.Text = reader(3)
            lblnormal32.Text = reader(12)
            cmbrst32.Text = reader(5)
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
    ''' The reader is opened without CommandBehavior options, so the columns can be read in the
    ''' order 3, 12, 5 rather than by ascending index.
    ''' </summary>
    Public Sub datashow33malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 33 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp33.Text = reader(3)
            lblnormal33.Text = reader(12)
            cmbrst33.Text = reader(5)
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
    ''' Slot 34 sets properties on the form's own controls, so like every slot method it must be
    ''' called on the thread that created the form.
    ''' </summary>
    Public Sub datashow34malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 34 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp34.Text = reader(3)
            lblnormal34.Text = reader(12)
            cmbrst34.Text = reader(5)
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
    ''' The database values are copied without trimming or reformatting. Text stored with trailing
    ''' spaces shows with them, and the HAEMOGLOBIN match fails if lblp1 carries extra spaces.
    ''' </summary>
    Public Sub datashow35malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 35 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp35.Text = reader(3)
            lblnormal35.Text = reader(12)
            cmbrst35.Text = reader(5)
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
    ''' Each slot call makes its own database round trip, so filling slots 23 to 46 issues 24
    ''' separate queries against testnameerp.
    ''' </summary>
    Public Sub datashow36malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 36 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp36.Text = reader(3)
            lblnormal36.Text = reader(12)
            cmbrst36.Text = reader(5)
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

    Public Sub datashow37malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 37 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp37.Text = reader(3)
            lblnormal37.Text = reader(12)
            cmbrst37.Text = reader(5)
            ' GroupBox37.Show runs once per matching row. Repeated calls on a box that is already
            ' visible change nothing further.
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
    ''' Slot 38 writes only its own three controls plus the shared txthbper and Label5. Running it
    ''' twice therefore only repeats the query and the same assignments.
    ''' </summary>
    Public Sub datashow38malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 38 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp38.Text = reader(3)
            lblnormal38.Text = reader(12)
            cmbrst38.Text = reader(5)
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
    ''' Example: lblp1 shows HAEMOGLOBIN and slot 39 finds one row, so txthbper and Label5 become
    ''' visible. If slot 40 also finds a row, it repeats the check and leaves them visible.
    ''' </summary>
    Public Sub datashow39malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 39 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp39.Text = reader(3)
            lblnormal39.Text = reader(12)
            cmbrst39.Text = reader(5)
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
    ''' If cnt points at a database without testnameerp, the failure surfaces here at ExecuteReader.
    ''' If the table has fewer than 13 columns, it surfaces at the reader(12) read.
    ''' </summary>
    Public Sub datashow40malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 40 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp40.Text = reader(3)
            lblnormal40.Text = reader(12)
            cmbrst40.Text = reader(5)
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
    ''' cmbrst41 receives column 5. This method never reads the combo back, so an edit the user
    ''' makes afterwards stays only on the form.
    ''' </summary>
    Public Sub datashow41malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 41 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp41.Text = reader(3)
            lblnormal41.Text = reader(12)
            cmbrst41.Text = reader(5)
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

    Public Sub datashow42malechild()

        ' The & operator turns 42 into text, giving the fragment and ascno=42 with no quotes, so
        ' ascno is compared against a number.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 42 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp42.Text = reader(3)
            lblnormal42.Text = reader(12)
            cmbrst42.Text = reader(5)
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
    ''' reader is a member, not a local. After Close it still refers to the closed slot-43 reader
    ''' until the next slot method assigns a new one.
    ''' </summary>
    Public Sub datashow43malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 43 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp43.Text = reader(3)
            lblnormal43.Text = reader(12)
            cmbrst43.Text = reader(5)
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

    Public Sub datashow44malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 44 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp44.Text = reader(3)
            lblnormal44.Text = reader(12)
            cmbrst44.Text = reader(5)
            ' GroupBox44 is shown only from inside the loop, so its visibility depends on at least
            ' one row matching both the group name and ascno 44.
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

    Public Sub datashow45malechild()

        ' Slot 45 uses the same query shape as the others, so a change to the table name or filter
        ' has to be made in all 24 slot methods to keep them consistent.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 45 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp45.Text = reader(3)
            lblnormal45.Text = reader(12)
            cmbrst45.Text = reader(5)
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
    ''' Slot 46 is the highest slot these methods fill, with the same query and column mapping fixed
    ''' to ascno=46.
    ''' </summary>
    Public Sub datashow46malechild()

        cmd = New OleDbCommand("select * from testnameerp where testgroupname=?" _
                               & " and ascno=" & 46 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader

        Do While reader.Read = True

            lblp46.Text = reader(3)
            lblnormal46.Text = reader(12)
            cmbrst46.Text = reader(5)
            GroupBox46.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop

        ' After this Close, cnt has no open reader left from the slot methods, so other commands
        ' on it can run.
        reader.Close()
    End Sub

End Class
