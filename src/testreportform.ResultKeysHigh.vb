' Handles keyboard entry in the result combo boxes cmbrst45 through cmbrst48 of the test report
' form, and asks for confirmation before closing the form. Pressing End in any of these boxes
' calls testreportfill directly. Pressing Enter with chkautonexttest checked looks up the highest
' ascno for the test group shown in lbltestname and compares it with the row's own ascno label. A
' match marks this row as the group's last test, so the report is filled; otherwise focus moves to
' a result box. The handlers share the class-level cmd, reader and cnt, so each closes the reader
' before leaving the lookup.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End and Enter are tested separately, so End fills the report whether or not the auto-next
    ''' checkbox is ticked.
    ''' </summary>
    Private Sub cmbrst45_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst45.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    ' The "?" parameter is positional and is bound to the group name text. MAX
                    ' returns one row, so the loop body runs at most once. For example, if
                    ' lblasc45 shows 45 and the group's highest ascno is 45, the report is filled;
                    ' if the highest is 48, focus moves to cmbrst46.
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc45.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst46.Select()
                            ' The reader is closed here because Exit Sub skips the Close after the
                            ' loop, and the other handlers reuse reader and cmd on the same
                            ' connection.
                            reader.Close()
                            Exit Sub
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                ' With auto-next off, Enter moves to the next result box without querying.
                cmbrst46.Select()
            End If

        Else
        End If
    End Sub

    Private Sub cmbrst45_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst45.TextChanged

    End Sub

    ''' <summary>
    ''' Same flow as cmbrst45_KeyDown, comparing lblasc46 and moving to cmbrst47.
    ''' </summary>
    Private Sub cmbrst46_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst46.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc46.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst47.Select()
                            reader.Close()
                            Exit Sub
                        End If
                    End While

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst47.Select()
            End If

        Else
        End If
    End Sub

    Private Sub cmbrst46_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst46.TextChanged

    End Sub

    ''' <summary>
    ''' Same flow, comparing lblasc47 and moving to cmbrst48.
    ''' </summary>
    Private Sub cmbrst47_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst47.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc47.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst48.Select()
                            reader.Close()
                            Exit Sub
                        End If
                    End While

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst48.Select()
            End If

        Else
        End If
    End Sub

    Private Sub cmbrst47_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst47.TextChanged

    End Sub

    ''' <summary>
    ''' Same lookup against lblasc48. Both the branch for a test that is not the last and the branch
    ''' for auto-next off select cmbrst48 itself, so focus stays in this box.
    ''' </summary>
    Private Sub cmbrst48_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst48.KeyDown
        If e.KeyCode = Keys.End Then
            testreportfill()
        End If
        If e.KeyCode = Keys.Enter Then
            If chkautonexttest.Checked = True Then
                Try
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", lbltestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Val(lblasc48.Text) = Val(reader.Item(0)) Then
                            testreportfill()
                        Else
                            cmbrst48.Select()
                            reader.Close()
                            Exit Sub
                        End If
                    End While

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                cmbrst48.Select()
            End If

        Else
        End If
    End Sub

    Private Sub cmbrst48_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrst48.TextChanged

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltestname.Click

    End Sub

    ''' <summary>
    ''' Closes the form only when the user answers Yes; answering No leaves it open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("DO YOU WANT TO CLOSE ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then Close()
    End Sub

    ''' <summary>
    ''' Same confirm-then-close behaviour as Button3_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("DO YOU WANT TO CLOSE ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then Close()
    End Sub

End Class
