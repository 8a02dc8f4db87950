' Handles keystrokes in four result combo boxes, cmbrst45 to cmbrst48, to step the user through
' result entry. The End key always calls testreportfill. The Enter key moves focus to a result
' box. When chkautonexttest is ticked, Enter first asks the database for the highest ascno in the
' group named by lbltestname, and calls testreportfill only when this row's lblasc label holds
' that number. Every handler shares the connection module's cnt, cmd and reader, so each one
' closes the reader before the next query runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End fills the report whether or not the checkbox is ticked. Enter with the checkbox off just
    ''' moves to cmbrst46. Other keys are ignored.
    ''' </summary>
    Private Sub cmbrst45_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst45.KeyDown
        If e.KeyCode = Keys.End Then
            Call testreportfill()

        ElseIf e.KeyCode = Keys.Enter Then


            If chkautonexttest.Checked = True Then
                Try

                    ' max() returns one row even when no row matches the group, so the loop body
                    ' runs once per Enter. The ? placeholder is bound by position, so the
                    ' parameter name is only a label.
                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                    connection.reader = connection.cmd.ExecuteReader()

                    While connection.reader.Read()

                        ' Val compares the two values as numbers, so "7" and "07" match. For
                        ' example, if max ascno is 7 and lblasc45 shows 7, the report is filled;
                        ' if lblasc45 shows 5, focus goes to cmbrst46.
                        If Val(lblasc45.Text) = Val(connection.reader(0)) Then

                            testreportfill()
                        Else
                            cmbrst46.Select()
                            ' The reader is closed before Exit Sub so the shared reader does not
                            ' stay open on connection.cnt for the next command.
                            connection.reader.Close()
                            Exit Sub

                        End If
                    End While

                    ' This line is reached only after the matching branch, where testreportfill
                    ' ran while the reader was still open.
                    connection.reader.Close()

                Catch ex As Exception
                    ' Any query or conversion error is only shown in a message box, and focus
                    ' stays in this box.
                    MsgBox(ex.Message)
                End Try


            Else
                cmbrst46.Select()

            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Nothing is done on text changes; values are acted on only through KeyDown.
    ''' </summary>
    Private Sub cmbrst45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst45.TextChanged


    End Sub

    ''' <summary>
    ''' Same flow as cmbrst45, one box later: it compares lblasc46 and moves to cmbrst47.
    ''' </summary>
    Private Sub cmbrst46_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst46.KeyDown
        If e.KeyCode = Keys.End Then
            Call testreportfill()

        ElseIf e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                    connection.reader = connection.cmd.ExecuteReader()

                    While connection.reader.Read()

                        If Val(lblasc46.Text) = Val(connection.reader(0)) Then

                            testreportfill()
                        Else
                            cmbrst47.Select()
                            connection.reader.Close()
                            Exit Sub

                        End If
                    End While

                    connection.reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            Else
                cmbrst47.Select()

            End If
        Else

        End If

    End Sub

    Private Sub cmbrst46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst46.TextChanged


    End Sub

    ''' <summary>
    ''' Same flow, comparing lblasc47 and moving to cmbrst48.
    ''' </summary>
    Private Sub cmbrst47_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst47.KeyDown
        If e.KeyCode = Keys.End Then
            Call testreportfill()

        ElseIf e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                    connection.reader = connection.cmd.ExecuteReader()

                    While connection.reader.Read()

                        If Val(lblasc47.Text) = Val(connection.reader(0)) Then

                            testreportfill()
                        Else
                            cmbrst48.Select()
                            connection.reader.Close()
                            Exit Sub

                        End If
                    End While

                    connection.reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            Else
                cmbrst48.Select()

            End If
        Else

        End If

    End Sub

    Private Sub cmbrst47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst47.TextChanged


    End Sub

    ''' <summary>
    ''' Same query and comparison using lblasc48. On a row that is not the last, and when the
    ''' checkbox is off, focus is set on cmbrst48 itself.
    ''' </summary>
    Private Sub cmbrst48_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst48.KeyDown
        If e.KeyCode = Keys.End Then
            Call testreportfill()

        ElseIf e.KeyCode = Keys.Enter Then

            If chkautonexttest.Checked = True Then
                Try

                    connection.cmd = New OleDbCommand("select max(ascno) from testnameerp where testgroupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)

                    connection.reader = connection.cmd.ExecuteReader()

                    While connection.reader.Read()

                        If Val(lblasc48.Text) = Val(connection.reader(0)) Then

                            testreportfill()
                        Else
                            cmbrst48.Select()
                            connection.reader.Close()
                            Exit Sub

                        End If
                    End While

                    connection.reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            Else
                cmbrst48.Select()

            End If
        Else

        End If

    End Sub

    Private Sub cmbrst48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst48.TextChanged


    End Sub

    ''' <summary>
    ''' This handler is bound to lbltestname.Click despite its name. Its body is empty, so clicking
    ''' the label has no effect.
    ''' </summary>
    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltestname.Click

    End Sub

End Class
