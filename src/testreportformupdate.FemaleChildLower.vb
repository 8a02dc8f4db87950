' Fills numbered result slots 32 to 48 of the testreportformupdate form from the testnameerp
' table, and moves keyboard entry along result combo boxes 41 to 44. Each datashow routine looks
' up the row for the current test group (lbltestname.Text) at one fixed ascno. It copies three
' columns of that row into the slot's name label, reference label and result combo, and reveals
' the slot's group box only when a row exists. The femalechaild routines differ from the fe
' routines only in taking the reference text from column 15 instead of column 9, and in toggling
' the haemoglobin percentage controls. All routines share connection.cmd and connection.reader,
' replacing whatever command was there, so they run one after another rather than nested.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

Partial Public Class testreportformupdate
    Inherits Form


    ''' <summary>
    ''' Loads slot 43 for the current test group by copying column 3 into lblp43, column 15 into
    ''' lblnormal43 and column 5 into cmbrst43. If no row matches, the loop body never runs, so the
    ''' slot keeps its old text and GroupBox43 keeps whatever visibility it had. If several rows
    ''' match, each one overwrites the controls and the last one read wins.
    ''' </summary>
    Sub datashow43femalechaild()
        ' The ascno is concatenated in as the literal 43, so the SQL reads ascno=43 and only the
        ' group name travels as a parameter. OLE DB binds ? placeholders by position, so the
        ' @testgroupname name has no effect; this single AddWithValue call fills the single
        ' placeholder.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader runs on connection.cnt, which has to be open before any datashow routine
        ' is called.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            ' Because the query uses select *, these are plain ordinals: reordering or inserting
            ' columns in testnameerp shifts what lands in each control.
            lblp43.Text = connection.reader(3)
            ' Reads column 15 here, where the fe routines read column 9 for the same label.
            lblnormal43.Text = connection.reader(15)

            cmbrst43.Text = connection.reader(5)
            GroupBox43.Show()
            ' This checks slot 1's name label, not this slot's, so the haemoglobin percentage box
            ' follows whatever lblp1 holds when this runs. lblp1 has to be filled before this
            ' routine for the toggle to match the group. The toggle only happens when a row is
            ' found, so with no row txthbper and Label5 keep their previous visibility.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop
        ' Closing here frees the shared reader so the next datashow call or key handler can
        ' execute its own command on connection.cnt.
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 44 copy of the slot 43 routine: the same ordinals 3, 15 and 5 fill lblp44, lblnormal44
    ''' and cmbrst44, then GroupBox44 is revealed.
    ''' </summary>
    Sub datashow44femalechaild()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp44.Text = connection.reader(3)
            lblnormal44.Text = connection.reader(15)
            cmbrst44.Text = connection.reader(5)
            GroupBox44.Show()
            ' Repeats the slot-1 haemoglobin check. Whichever femalechaild routine runs last with
            ' a row sets the final visibility of txthbper and Label5; since all of them test the
            ' same label, they agree.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 45 version with the same shape; only the literal ascno and the control suffix change.
    ''' </summary>
    Sub datashow45femalechaild()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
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
        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 46 version; column 15 still supplies the reference label.
    ''' </summary>
    Sub datashow46femalechaild()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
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
        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 47 version, filtering on ascno 47.
    ''' </summary>
    Sub datashow47femalechaild()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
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
        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 48 version, ending the femalechaild series that starts at 43.
    ''' </summary>
    Sub datashow48femalechaild()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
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
        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Loads slot 32 the same way as the femalechaild routines, but takes the reference text from
    ''' column 9 and leaves txthbper and Label5 untouched. Slots 43 to 48 have both variants writing
    ''' the same controls, so whichever runs later determines lblnormalN.
    ''' </summary>
    Sub datashow32fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp32.Text = connection.reader(3)
            ' Column 9 is the only ordinal that differs from the femalechaild family; the name and
            ' result still come from columns 3 and 5.
            lblnormal32.Text = connection.reader(9)
            cmbrst32.Text = connection.reader(5)
            ' The group box is shown but nothing in this routine hides it. A slot made visible for
            ' one group therefore stays visible when a later group has no row at this ascno.
            GroupBox32.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 33 counterpart, using column 9 for the reference label.
    ''' </summary>
    Sub datashow33fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp33.Text = connection.reader(3)
            lblnormal33.Text = connection.reader(9)
            cmbrst33.Text = connection.reader(5)
            GroupBox33.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 34 counterpart.
    ''' </summary>
    Sub datashow34fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp34.Text = connection.reader(3)
            lblnormal34.Text = connection.reader(9)
            cmbrst34.Text = connection.reader(5)
            GroupBox34.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 35 counterpart.
    ''' </summary>
    Sub datashow35fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp35.Text = connection.reader(3)
            lblnormal35.Text = connection.reader(9)
            cmbrst35.Text = connection.reader(5)
            GroupBox35.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 36 counterpart.
    ''' </summary>
    Sub datashow36fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp36.Text = connection.reader(3)
            lblnormal36.Text = connection.reader(9)
            cmbrst36.Text = connection.reader(5)
            GroupBox36.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 37 counterpart.
    ''' </summary>
    Sub datashow37fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp37.Text = connection.reader(3)
            lblnormal37.Text = connection.reader(9)
            cmbrst37.Text = connection.reader(5)
            GroupBox37.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 38 counterpart.
    ''' </summary>
    Sub datashow38fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp38.Text = connection.reader(3)
            lblnormal38.Text = connection.reader(9)
            cmbrst38.Text = connection.reader(5)
            GroupBox38.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 39 counterpart.
    ''' </summary>
    Sub datashow39fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp39.Text = connection.reader(3)
            lblnormal39.Text = connection.reader(9)
            cmbrst39.Text = connection.reader(5)
            GroupBox39.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 40 counterpart.
    ''' </summary>
    Sub datashow40fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp40.Text = connection.reader(3)
            lblnormal40.Text = connection.reader(9)
            cmbrst40.Text = connection.reader(5)
            GroupBox40.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 41 counterpart; its result combo cmbrst41 is where the key-driven chain below begins.
    ''' </summary>
    Sub datashow41fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp41.Text = connection.reader(3)
            lblnormal41.Text = connection.reader(9)
            cmbrst41.Text = connection.reader(5)
            GroupBox41.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 42 counterpart.
    ''' </summary>
    Sub datashow42fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 42 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp42.Text = connection.reader(3)
            lblnormal42.Text = connection.reader(9)
            cmbrst42.Text = connection.reader(5)
            GroupBox42.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 43 in the column-9 form. It writes the same controls as datashow43femalechaild, so
    ''' calling both leaves the reference label from whichever ran second.
    ''' </summary>
    Sub datashow43fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 43 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp43.Text = connection.reader(3)
            lblnormal43.Text = connection.reader(9)
            cmbrst43.Text = connection.reader(5)
            GroupBox43.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 44 in the column-9 form.
    ''' </summary>
    Sub datashow44fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp44.Text = connection.reader(3)
            lblnormal44.Text = connection.reader(9)
            cmbrst44.Text = connection.reader(5)
            GroupBox44.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 45 in the column-9 form.
    ''' </summary>
    Sub datashow45fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp45.Text = connection.reader(3)
            lblnormal45.Text = connection.reader(9)
            cmbrst45.Text = connection.reader(5)
            GroupBox45.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 46 in the column-9 form.
    ''' </summary>
    Sub datashow46fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp46.Text = connection.reader(3)
            lblnormal46.Text = connection.reader(9)
            cmbrst46.Text = connection.reader(5)
            GroupBox46.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 47 in the column-9 form.
    ''' </summary>
    Sub datashow47fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp47.Text = connection.reader(3)
            lblnormal47.Text = connection.reader(9)
            cmbrst47.Text = connection.reader(5)
            GroupBox47.Show()


        Loop
        connection.reader.Close()


    End Sub
    ''' <summary>
    ''' Slot 48 in the column-9 form, last of the fe series.
    ''' </summary>
    Sub datashow48fe()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            lblp48.Text = connection.reader(3)
            lblnormal48.Text = connection.reader(9)
            cmbrst48.Text = connection.reader(5)
            GroupBox48.Show()


        Loop
        connection.reader.Close()


    End Sub
   
    ''' <summary>
    ''' On Enter, with chkautonexttest checked, this compares the slot's ascno label against the
    ''' group's highest ascno. On a match this is the group's final test and testreportfill is
    ''' called; otherwise focus moves to cmbrst42. With the box unchecked, Enter just moves focus
    ''' without querying. End calls testreportfill at any time, regardless of the checkbox.
    ''' </summary>
    Private Sub cmbrst41_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst41.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try

                    ' max(ascno) yields a single row, so the loop body runs at most once. Example:
                    ' if the group's ascno values run up to 41, max is 41 and Val("41") = 41, so
                    ' the report is filled. If they run up to 48, 41 differs from 48 and focus
                    ' goes to cmbrst42.
                    connection.cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        ' Val turns both sides into a Double from their leading digits, so the
                        ' label text "41" and a numeric 41 from the database compare equal
                        ' whatever the column type.
                        If Val(lblasc41.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            ' The reader is closed before leaving early because Exit Sub skips the
                            ' Close after the loop, and the shared reader would otherwise stay
                            ' open for the next query.
                            connection.reader.Close()
                            cmbrst42.Select()
                            Exit Sub

                        End If


                    Loop
                    connection.reader.Close()

                Catch ex As Exception

                    ' Any database or conversion error is shown in a message box, and focus stays
                    ' where it is.
                    MsgBox(ex.Message)

                End Try

            Else

                cmbrst42.Select()
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Attached to the event but empty, so key presses get the combo box's default handling.
    ''' </summary>
    Private Sub cmbrst41_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbrst41.KeyPress
      
    End Sub

    Private Sub cmbrst41_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst41.TextChanged

    End Sub
       ''' <summary>
       ''' Same flow as the slot 41 handler, comparing lblasc42 with the maximum and passing focus
       ''' to cmbrst43.
       ''' </summary>
       Private Sub cmbrst42_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst42.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        ' Example: with max ascno 42 the group ends at this slot and
                        ' testreportfill runs; with max 48 the Else branch moves on.
                        If Val(lblasc42.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            connection.reader.Close()
                            cmbrst43.Select()
                            Exit Sub

                        End If


                    Loop
                    connection.reader.Close()

                Catch ex As Exception

                    MsgBox(ex.Message)

                End Try

            Else

                cmbrst43.Select()
            End If
        Else

        End If
    End Sub
    ''' <summary>
    ''' Empty handler, so text changes have no side effects.
    ''' </summary>
    Private Sub cmbrst42_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst42.TextChanged

    End Sub
    ''' <summary>
    ''' Slot 43 link in the chain: lblasc43 is compared against the max ascno, and focus goes onward
    ''' to cmbrst44.
    ''' </summary>
    Private Sub cmbrst43_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst43.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If Val(lblasc43.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            ' Closes before Exit Sub, as in the earlier handlers, so the shared
                            ' reader is not left open.
                            connection.reader.Close()
                            cmbrst44.Select()
                            Exit Sub

                        End If


                    Loop
                    connection.reader.Close()

                Catch ex As Exception

                    MsgBox(ex.Message)

                End Try

            Else

                cmbrst44.Select()
            End If
        Else

        End If

    End Sub
    Private Sub cmbrst43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst43.TextChanged

    End Sub
    ''' <summary>
    ''' Slot 44 link: on Enter, focus goes to cmbrst45 unless 44 is the group's highest ascno, in
    ''' which case the report is filled instead.
    ''' </summary>
    Private Sub cmbrst44_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst44.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If Val(lblasc44.Text) = Val(connection.reader(0)) Then
                            testreportfill()
                        Else
                            connection.reader.Close()
                            cmbrst45.Select()
                            Exit Sub

                        End If


                    Loop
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
    ''' Empty, like the other TextChanged handlers.
    ''' </summary>
    Private Sub cmbrst44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst44.TextChanged

    End Sub
End Class
