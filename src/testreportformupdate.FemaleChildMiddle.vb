' Fills result-entry slots 19 to 42 of the test report form from the testnameerp table, one sub
' per slot, reading the female child normal range. Each sub selects rows whose testgroupname
' equals lbltestname.Text and whose ascno equals its slot number. It copies the parameter name,
' normal range and default result into that slot's label, label and combo box, then shows the
' slot's group box. All subs reuse the shared connection.cmd and connection.reader on cnt, and
' close the reader on the normal path before the next sub replaces it. Every sub with a matching
' row also sets the visibility of txthbper and Label5 from lblp1.Text.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing
Imports excel = Microsoft.Office.Interop.Excel 'excel = name to be used while calling

Imports QRCoder
Imports System.Drawing.Drawing2D

Imports CrystalDecisions.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine.Table

Imports System.Drawing.Text
Imports CrystalDecisions.Windows
Imports tortanix.connection
Imports tortanix.testreportformupdate

Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

#Region "FEMALE CHAILD"


    ''' <summary>
    ''' Slot 19 maps ascno 19 to lblp19, lblnormal19, cmbrst19 and GroupBox19. Each later sub keeps
    ''' the same pairing of its number in the SQL and in all four control names. A mismatch would
    ''' put one slot's row into another slot's controls.
    ''' </summary>
    Sub datashow19femalechaild()
        ' The slot number is joined into the SQL as a literal, giving "ascno=19  order by ascno
        ' asc". Because ascno is fixed, the order by cannot rank the rows. If two rows share ascno
        ' 19, the loop overwrites the controls and the last row read wins.
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position to each ?, so this name is never matched against the
        ' SQL. Only the order of Add calls matters if more placeholders are added.
        ' lbltestname.Text must already hold the group name, or the query uses whatever text is
        ' there.
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader needs cnt to be open already. The reader goes into the shared field so the
        ' Close in Finally can reach it.
        connection.reader = connection.cmd.ExecuteReader
        Try

        While (connection.reader.Read())

            ' Columns are read by ordinal from select *, so the table's column order is part of
            ' this code. Column 3 is the parameter name, 15 the female child normal range and 5
            ' the default result. A DBNull in any of them fails when converted to Text, and Close
            ' below still runs in Finally.
            lblp19.Text = connection.reader(3)


            lblnormal19.Text = connection.reader(15)
            cmbrst19.Text = connection.reader(5)


            ' Show is the only visibility change made to the slot. With no matching row the body
            ' never runs, and GroupBox19 keeps whatever visibility it had before the call.
            GroupBox19.Show()
            ' This tests slot 1's name, not slot 19's, so every datashow sub reaches the same
            ' answer. Repeated calls just reapply it. lblp1 must be filled before these subs run
            ' for the haemoglobin fields to follow the current test.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        Finally
        ' Here alone, Close sits in Finally, so a failed conversion inside the loop still releases
        ' the reader before the exception leaves the sub.
        connection.reader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Slot 20 repeats slot 19's steps with ascno 20 and the controls numbered 20.
    ''' </summary>
    Sub datashow20femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            ' Assigning reader(3), an Object, straight to Text relies on implicit conversion. A
            ' numeric column value such as 12.5 would show as "12.5".
            lblp20.Text = connection.reader(3)


            lblnormal20.Text = connection.reader(15)
            ' This overwrites whatever the user had typed into cmbrst20 with the stored default
            ' each time the sub runs.
            cmbrst20.Text = connection.reader(5)


            GroupBox20.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        ' Closing here frees the shared reader field before the next sub assigns a new reader to
        ' it.
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 21 example: if the test group has parameters only at ascno 1 to 20, this query returns
    ''' no rows. The loop body is skipped, and GroupBox21, txthbper and Label5 are all left
    ''' untouched.
    ''' </summary>
    Sub datashow21femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        ' With one matching row this body runs once. With k rows it runs k times, and only the
        ' last row's values remain visible.
        While (connection.reader.Read())

            lblp21.Text = connection.reader(3)


            lblnormal21.Text = connection.reader(15)
            cmbrst21.Text = connection.reader(5)


            GroupBox21.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 22 reads ascno 22 into the controls numbered 22.
    ''' </summary>
    Sub datashow22femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp22.Text = connection.reader(3)


            lblnormal22.Text = connection.reader(15)
            cmbrst22.Text = connection.reader(5)


            ' Nothing in these subs ever hides GroupBox22. A slot shown for an earlier test stays
            ' visible here unless other code hides it.
            GroupBox22.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 23 reads ascno 23. Its haemoglobin check still looks only at lblp1.
    ''' </summary>
    Sub datashow23femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp23.Text = connection.reader(3)


            lblnormal23.Text = connection.reader(15)
            cmbrst23.Text = connection.reader(5)


            ' The check below repeats once per row read, each time with the same result, because
            ' lblp1 is not changed inside the loop.
            GroupBox23.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 24 fills the controls numbered 24 from the row with ascno 24.
    ''' </summary>
    Sub datashow24femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp24.Text = connection.reader(3)


            lblnormal24.Text = connection.reader(15)
            cmbrst24.Text = connection.reader(5)


            GroupBox24.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 25 runs on the same shared command and reader as every other sub, so two slots cannot
    ''' be loaded at once on cnt.
    ''' </summary>
    Sub datashow25femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp25.Text = connection.reader(3)


            lblnormal25.Text = connection.reader(15)
            cmbrst25.Text = connection.reader(5)


            GroupBox25.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 26 builds "ascno=26" into its SQL. Only the testgroupname value travels as a parameter.
    ''' </summary>
    Sub datashow26femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp26.Text = connection.reader(3)


            lblnormal26.Text = connection.reader(15)
            cmbrst26.Text = connection.reader(5)


            GroupBox26.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 27 is skipped visibly only by having no row: an empty result leaves GroupBox27 as it
    ''' was.
    ''' </summary>
    Sub datashow27femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp27.Text = connection.reader(3)


            lblnormal27.Text = connection.reader(15)
            cmbrst27.Text = connection.reader(5)


            GroupBox27.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 28 reads ascno 28. Changing this number means changing the literal and all four control
    ''' names together.
    ''' </summary>
    Sub datashow28femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp28.Text = connection.reader(3)


            lblnormal28.Text = connection.reader(15)
            cmbrst28.Text = connection.reader(5)


            GroupBox28.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 29 overwrites lblp29, lblnormal29 and cmbrst29 on each call, including any result
    ''' entered since the last load.
    ''' </summary>
    Sub datashow29femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp29.Text = connection.reader(3)


            lblnormal29.Text = connection.reader(15)
            cmbrst29.Text = connection.reader(5)


            GroupBox29.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 30 follows the same shape, matching testgroupname to lbltestname.Text and ascno to 30.
    ''' </summary>
    Sub datashow30femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp30.Text = connection.reader(3)


            lblnormal30.Text = connection.reader(15)
            cmbrst30.Text = connection.reader(5)


            GroupBox30.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 31 takes the normal range from the female child column, so a different patient category
    ''' needs a different column and not this sub.
    ''' </summary>
    Sub datashow31femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp31.Text = connection.reader(3)


            lblnormal31.Text = connection.reader(15)
            cmbrst31.Text = connection.reader(5)


            GroupBox31.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 32 shows GroupBox32 once a row is read. The slot's controls become visible only after
    ''' they have been filled.
    ''' </summary>
    Sub datashow32femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp32.Text = connection.reader(3)


            lblnormal32.Text = connection.reader(15)
            cmbrst32.Text = connection.reader(5)


            GroupBox32.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 33 replaces connection.cmd, so any command left there by an earlier sub is no longer
    ''' reachable through the shared field.
    ''' </summary>
    Sub datashow33femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp33.Text = connection.reader(3)


            lblnormal33.Text = connection.reader(15)
            cmbrst33.Text = connection.reader(5)


            GroupBox33.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 34 reads ascno 34. With duplicate rows, the last row returned decides the text shown.
    ''' </summary>
    Sub datashow34femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp34.Text = connection.reader(3)


            lblnormal34.Text = connection.reader(15)
            cmbrst34.Text = connection.reader(5)


            GroupBox34.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 35 needs lbltestname.Text and lblp1.Text set beforehand, since it reads the first and
    ''' tests the second.
    ''' </summary>
    Sub datashow35femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp35.Text = connection.reader(3)


            lblnormal35.Text = connection.reader(15)
            cmbrst35.Text = connection.reader(5)


            GroupBox35.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 36 fills the controls numbered 36 and leaves every other slot as it was.
    ''' </summary>
    Sub datashow36femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp36.Text = connection.reader(3)


            lblnormal36.Text = connection.reader(15)
            cmbrst36.Text = connection.reader(5)


            GroupBox36.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 37 closes its reader after the loop, leaving the shared field ready for slot 38.
    ''' </summary>
    Sub datashow37femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp37.Text = connection.reader(3)


            lblnormal37.Text = connection.reader(15)
            cmbrst37.Text = connection.reader(5)


            GroupBox37.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 38 reads ascno 38. Text assignments take the row values as they come, with no trimming
    ''' or formatting.
    ''' </summary>
    Sub datashow38femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp38.Text = connection.reader(3)


            lblnormal38.Text = connection.reader(15)
            cmbrst38.Text = connection.reader(5)


            GroupBox38.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 39 sets txthbper and Label5 only when a row exists. Otherwise their state from earlier
    ''' subs stands.
    ''' </summary>
    Sub datashow39femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp39.Text = connection.reader(3)


            lblnormal39.Text = connection.reader(15)
            cmbrst39.Text = connection.reader(5)


            GroupBox39.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 40 pairs ascno 40 with GroupBox40 and the lblp40, lblnormal40 and cmbrst40 controls.
    ''' </summary>
    Sub datashow40femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp40.Text = connection.reader(3)


            lblnormal40.Text = connection.reader(15)
            cmbrst40.Text = connection.reader(5)


            GroupBox40.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 41 repeats the lookup with ascno 41 and shows GroupBox41 only on a match.
    ''' </summary>
    Sub datashow41femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp41.Text = connection.reader(3)


            lblnormal41.Text = connection.reader(15)
            cmbrst41.Text = connection.reader(5)


            GroupBox41.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Slot 42 is the highest slot in this region, so a parameter stored at ascno 43 or above is
    ''' not loaded by any sub here.
    ''' </summary>
    Sub datashow42femalechaild()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While (connection.reader.Read())

            lblp42.Text = connection.reader(3)


            lblnormal42.Text = connection.reader(15)
            cmbrst42.Text = connection.reader(5)


            GroupBox42.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()

            Else
                txthbper.Hide()
                Label5.Hide()

            End If

        End While
        ' This close ends the last sub of the region, so after slot 42 the shared reader is
        ' closed.
        connection.reader.Close()
    End Sub

#End Region

End Class
