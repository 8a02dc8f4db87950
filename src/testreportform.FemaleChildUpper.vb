' Loads and navigates result rows 32 to 48 of a test-result entry form. Each datashow method runs
' a parameterized query against testnameerp for the current test group in lbltestname.Text and one
' fixed ascno. It copies column 3 into the row's lblp label, a normal-range column into its
' lblnormal label and column 5 into its cmbrst combo, then shows the row's GroupBox. The
' femalechaild methods (42 to 48) take the normal range from column 15 and also toggle txthbper
' and Label5; the fe methods (32 to 48) take it from column 9. The KeyDown handlers for combos 41
' to 44 move focus to the next row on Enter, or call testreportfill on End or when the row holds
' the group's highest ascno. Every method reuses the shared connection.cmd and connection.reader,
' so they must run one after another, each closing its reader before the next query opens one.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing.Printing.PrinterSettings
Imports System.Net.Mail


Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills row 42 for the femalechaild layout. It differs from datashow42fe only in reading the
    ''' normal range from column 15 instead of column 9 and in also setting the haemoglobin
    ''' percentage controls. Both write the same row 42 controls, so whichever of the two runs last
    ''' decides what the row shows.
    ''' </summary>
    Public Sub datashow42femalechaild()

        ' The ascno value is joined into the SQL as a literal integer, while the group name goes
        ' through the single positional ? marker. OleDb binds parameters by position, so the
        ' "@testgroupname" name is not used for matching. The ORDER BY has no effect when every
        ' returned row has the same ascno.
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' Overwrites the shared reader field; any reader still open on connection.cnt at this
        ' point would need to have been closed by the previous caller.
        connection.reader = connection.cmd.ExecuteReader

        ' If no row matches the group and ascno, the loop body never runs, so GroupBox42 keeps its
        ' previous visibility and the labels keep their old text. If several rows match, each one
        ' overwrites the controls and the last row read wins.
        While connection.reader.Read
            ' Column values are converted implicitly to String. A database NULL here would raise a
            ' conversion exception, which this method does not catch, so it reaches the caller.
            lblp42.Text = connection.reader(3)
            lblnormal42.Text = connection.reader(15)
            cmbrst42.Text = connection.reader(5)
            GroupBox42.Show()
            ' The test looks at lblp1, the row-1 parameter label, not at row 42. So the
            ' haemoglobin percentage box and its label follow whatever row 1 shows, and they
            ' change only when a matching row for ascno 42 is found.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()

                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing here frees the shared reader so the next datashow call or key handler can run
        ' its own query on the same connection.
        connection.reader.Close()



    End Sub
    ''' <summary>
    ''' Same steps as the row 42 femalechaild loader, but for ascno 43 and the row 43 controls.
    ''' Normal range comes from column 15 and haemoglobin visibility is re-evaluated from lblp1.
    ''' </summary>
    Public Sub datashow43femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp43.Text = connection.reader(3)
            lblnormal43.Text = connection.reader(15)
            cmbrst43.Text = connection.reader(5)
            GroupBox43.Show()
            ' This repeats the lblp1 check from the other femalechaild loaders. Whichever of these
            ' methods finds a row last sets the final visibility of txthbper and Label5.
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
    ''' Row 44 femalechaild loader. If ascno 44 has no record for the group, this method changes
    ''' nothing on the form.
    ''' </summary>
    Public Sub datashow44femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp44.Text = connection.reader(3)
            lblnormal44.Text = connection.reader(15)
            cmbrst44.Text = connection.reader(5)
            GroupBox44.Show()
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
    ''' Row 45 femalechaild loader, reading columns 3, 15 and 5 into lblp45, lblnormal45 and
    ''' cmbrst45.
    ''' </summary>
    Public Sub datashow45femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp45.Text = connection.reader(3)
            lblnormal45.Text = connection.reader(15)
            cmbrst45.Text = connection.reader(5)
            GroupBox45.Show()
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
    ''' Row 46 femalechaild loader. GroupBox46 is only ever shown here, never hidden, so hiding rows
    ''' must happen elsewhere before a new group is loaded.
    ''' </summary>
    Public Sub datashow46femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp46.Text = connection.reader(3)
            lblnormal46.Text = connection.reader(15)
            cmbrst46.Text = connection.reader(5)
            GroupBox46.Show()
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
    ''' Row 47 femalechaild loader, built the same way as the other femalechaild loaders.
    ''' </summary>
    Public Sub datashow47femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp47.Text = connection.reader(3)
            lblnormal47.Text = connection.reader(15)
            cmbrst47.Text = connection.reader(5)
            GroupBox47.Show()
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
    ''' Row 48 femalechaild loader. It is the highest row this file fills.
    ''' </summary>
    Public Sub datashow48femalechaild()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp48.Text = connection.reader(3)
            lblnormal48.Text = connection.reader(15)
            cmbrst48.Text = connection.reader(5)
            GroupBox48.Show()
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
    ''' Starts the fe family, which fills rows 32 to 48 one ascno per method. Unlike the
    ''' femalechaild loaders, these take the normal range from column 9 and leave txthbper and
    ''' Label5 alone.
    ''' </summary>
    Public Sub datashow32fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp32.Text = connection.reader(3)
            ' Column 9 holds the normal range used by this family, compared with column 15 in the
            ' femalechaild loaders. The parameter name (column 3) and default result (column 5)
            ' are read the same way in both.
            lblnormal32.Text = connection.reader(9)
            cmbrst32.Text = connection.reader(5)
            ' The row becomes visible only when a record exists for this group and ascno. With no
            ' record, the group box stays as it was.
            GroupBox32.Show()
        End While
        ' The reader is closed on the normal path only. An exception from ExecuteReader or from a
        ' column conversion leaves this method before reaching this line.
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 33 fe loader. The query differs from row 32 only in the literal ascno.
    ''' </summary>
    Public Sub datashow33fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp33.Text = connection.reader(3)
            lblnormal33.Text = connection.reader(9)
            cmbrst33.Text = connection.reader(5)
            GroupBox33.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 34 fe loader.
    ''' </summary>
    Public Sub datashow34fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp34.Text = connection.reader(3)
            lblnormal34.Text = connection.reader(9)
            cmbrst34.Text = connection.reader(5)
            GroupBox34.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 35 fe loader.
    ''' </summary>
    Public Sub datashow35fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp35.Text = connection.reader(3)
            lblnormal35.Text = connection.reader(9)
            cmbrst35.Text = connection.reader(5)
            GroupBox35.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 36 fe loader.
    ''' </summary>
    Public Sub datashow36fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp36.Text = connection.reader(3)
            lblnormal36.Text = connection.reader(9)
            cmbrst36.Text = connection.reader(5)
            GroupBox36.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 37 fe loader.
    ''' </summary>
    Public Sub datashow37fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp37.Text = connection.reader(3)
            lblnormal37.Text = connection.reader(9)
            cmbrst37.Text = connection.reader(5)
            GroupBox37.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 38 fe loader.
    ''' </summary>
    Public Sub datashow38fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp38.Text = connection.reader(3)
            lblnormal38.Text = connection.reader(9)
            cmbrst38.Text = connection.reader(5)
            GroupBox38.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 39 fe loader.
    ''' </summary>
    Public Sub datashow39fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp39.Text = connection.reader(3)
            lblnormal39.Text = connection.reader(9)
            cmbrst39.Text = connection.reader(5)
            GroupBox39.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 40 fe loader.
    ''' </summary>
    Public Sub datashow40fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp40.Text = connection.reader(3)
            lblnormal40.Text = connection.reader(9)
            cmbrst40.Text = connection.reader(5)
            GroupBox40.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 41 fe loader. Its combo, cmbrst41, is the first one in this file with an Enter/End key
    ''' handler.
    ''' </summary>
    Public Sub datashow41fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp41.Text = connection.reader(3)
            lblnormal41.Text = connection.reader(9)
            cmbrst41.Text = connection.reader(5)
            GroupBox41.Show()
        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 42 fe loader. It writes the same lblp42, lblnormal42 and cmbrst42 controls as
    ''' datashow42femalechaild, so only one of the two should be called for a given report.
    ''' </summary>
    Public Sub datashow42fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp42.Text = connection.reader(3)
            lblnormal42.Text = connection.reader(9)
            cmbrst42.Text = connection.reader(5)
            GroupBox42.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 43 fe loader. It shares its controls with datashow43femalechaild.
    ''' </summary>
    Public Sub datashow43fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp43.Text = connection.reader(3)
            lblnormal43.Text = connection.reader(9)
            cmbrst43.Text = connection.reader(5)
            GroupBox43.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 44 fe loader. It shares its controls with datashow44femalechaild.
    ''' </summary>
    Public Sub datashow44fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp44.Text = connection.reader(3)
            lblnormal44.Text = connection.reader(9)
            cmbrst44.Text = connection.reader(5)
            GroupBox44.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 45 fe loader.
    ''' </summary>
    Public Sub datashow45fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp45.Text = connection.reader(3)
            lblnormal45.Text = connection.reader(9)
            cmbrst45.Text = connection.reader(5)
            GroupBox45.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 46 fe loader.
    ''' </summary>
    Public Sub datashow46fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp46.Text = connection.reader(3)
            lblnormal46.Text = connection.reader(9)
            cmbrst46.Text = connection.reader(5)
            GroupBox46.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 47 fe loader.
    ''' </summary>
    Public Sub datashow47fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp47.Text = connection.reader(3)
            lblnormal47.Text = connection.reader(9)
            cmbrst47.Text = connection.reader(5)
            GroupBox47.Show()

        End While
        connection.reader.Close()

    End Sub
    ''' <summary>
    ''' Row 48 fe loader. The same column mapping applies: 3 for the name, 9 for the normal range, 5
    ''' for the result.
    ''' </summary>
    Public Sub datashow48fe()

        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            lblp48.Text = connection.reader(3)
            lblnormal48.Text = connection.reader(9)
            cmbrst48.Text = connection.reader(5)
            GroupBox48.Show()

        End While
        connection.reader.Close()

    End Sub

    ''' <summary>
    ''' Drives keyboard entry through the result rows. End always finishes the report. Enter either
    ''' jumps to cmbrst42 or, in auto-next mode, first checks whether row 41 is the last test in the
    ''' group.
    ''' </summary>
    Private Sub cmbrst41_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst41.KeyDown
        ' End and Enter are different key codes, so at most one of these two branches runs for any
        ' key press.
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then

            ' With auto-next off, Enter skips the database entirely and simply moves focus to the
            ' next row.
            If chkautonexttest.Checked = True Then

                Try

                    ' An aggregate query with no GROUP BY returns exactly one row, so the loop
                    ' below runs once.
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read
                        ' Val turns both the row's ascno label and the aggregate into numbers. For
                        ' example, if the group's highest ascno is 41 and lblasc41 reads "41", the
                        ' report is filled. If the highest is 48, focus moves on to cmbrst42.
                        If Val(lblasc41.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst42.Select()
                            ' The reader is closed before the early Exit Sub, because the close
                            ' after the loop would otherwise be skipped.
                            connection.reader.Close()
                            Exit Sub
                        End If


                    End While


                    ' Reached only on the path that called testreportfill, since the other path
                    ' has already closed the reader and exited.
                    connection.reader.Close()
                Catch ex As Exception
                    ' Any failure in the lookup is only shown to the user, and focus then stays on
                    ' cmbrst41.
                    MsgBox(ex.Message)

                End Try
            Else
                ' Manual mode moves to the next row regardless of how many rows the group has.
                cmbrst42.Select()
            End If
        Else

        End If



    End Sub

    ''' <summary>
    ''' Attached to cmbrst41 events but empty, so key presses and text edits in this combo cause no
    ''' lookups or recalculation.
    ''' </summary>
    Private Sub cmbrst41_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbrst41.KeyPress

    End Sub

    Private Sub cmbrst41_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst41.TextChanged

    End Sub

    ''' <summary>
    ''' Same navigation as the row 41 handler, shifted by one. It compares lblasc42 with the group's
    ''' highest ascno and otherwise selects cmbrst43.
    ''' </summary>
    Private Sub cmbrst42_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst42.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then

                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read
                        ' When row 42 holds the highest ascno, testreportfill runs while the
                        ' shared reader is still open. The reader is closed only after the loop
                        ' ends.
                        If Val(lblasc42.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst43.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If


                    End While


                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
            Else
                ' Without auto-next, focus goes straight to cmbrst43.
                cmbrst43.Select()
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Attached to cmbrst42 but empty, so editing the result text has no side effects.
    ''' </summary>
    Private Sub cmbrst42_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst42.TextChanged

    End Sub

    ''' <summary>
    ''' Row 43 navigation. End fills the report; Enter either moves to cmbrst44 or fills the report
    ''' when row 43 holds the group's highest ascno.
    ''' </summary>
    Private Sub cmbrst43_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst43.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then

                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read
                        ' For a group whose highest ascno is 43, lblasc43 showing "43" makes Val
                        ' give 43 on both sides, so testreportfill runs instead of moving to row
                        ' 44.
                        If Val(lblasc43.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            cmbrst44.Select()
                            ' Closed here as well, so the shared reader is free for the next row's
                            ' handler.
                            connection.reader.Close()
                            Exit Sub
                        End If


                    End While


                    connection.reader.Close()
                Catch ex As Exception
                    ' Errors are reported by message box, and focus does not move.
                    MsgBox(ex.Message)

                End Try
            Else
                cmbrst44.Select()
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Attached to cmbrst43 but empty.
    ''' </summary>
    Private Sub cmbrst43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst43.TextChanged

    End Sub

    ''' <summary>
    ''' Row 44 navigation, the last handler here. Enter moves to cmbrst45 unless row 44 holds the
    ''' group's highest ascno.
    ''' </summary>
    Private Sub cmbrst44_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst44.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then

                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader


                    While connection.reader.Read
                        ' Compares the row's displayed ascno with the group's highest one. An
                        ' equal value means no further rows exist for this group, so the report is
                        ' filled.
                        If Val(lblasc44.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            ' Focus moves to row 45 on the auto-next path; the manual path below
                            ' does the same without querying.
                            cmbrst45.Select()
                            connection.reader.Close()
                            Exit Sub
                        End If


                    End While


                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
            Else
                cmbrst45.Select()
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Attached to cmbrst44 but empty, so changing the row 44 result triggers nothing.
    ''' </summary>
    Private Sub cmbrst44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst44.TextChanged

    End Sub
End Class
