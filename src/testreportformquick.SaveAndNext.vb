' Loads parameter slots 45 to 48 of the current test group into their labelled group boxes. On
' Button1 it copies every entered result back into the result grid of testreportfindingsingle,
' saves through that form's saveprint, then loads the next selected test or closes when the count
' reaches zero. Every query goes through the shared connection.cmd and connection.reader, and
' OleDb allows one open reader per connection, so each method closes the reader before returning.
' Label23 holds the current test group name and is the query parameter throughout, while Label3
' holds the number of tests still to enter. For a HAEMOGRAM (CBC) group, several result boxes
' recompute cmbrst9 as the remainder to 100.
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills slot 45 from the row whose ascno is 45 in the group named by Label23. Column 3 goes to
    ''' the label, column 6 to the normal-range label and column 5 to the result box, and the group
    ''' box is then shown. If no row matches, the slot's controls are not touched. If several rows
    ''' match, the last one read wins.
    ''' </summary>
    Sub datashow45()
        ' OleDb binds parameters by position, not by name, so the "@testgroupname" name is ignored
        ' and only the single ? placeholder receives Label23.Text. The ascno value is concatenated
        ' into the SQL as a literal, which makes the order by clause irrelevant because at most
        ' that one ascno is selected.
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read

            ' ToString turns a null column into an empty string here. The slot 46 to 48 methods
            ' assign the raw value instead, so they rely on the columns being non-null, because
            ' DBNull does not convert to String.
            lblp45.Text = connection.reader(3).ToString()
            lblnormal45.Text = connection.reader(6).ToString()
            cmbrst45.Text = connection.reader(5).ToString()


            GroupBox45.Show()

        End While
        ' Closing here frees the shared reader so the next datashow call or the Enter-key query
        ' can open a new one on the same connection.
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same query and control mapping as datashow45, for ascno 46 and the slot 46 controls.
    ''' </summary>
    Sub datashow46()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read

            lblp46.Text = connection.reader(3)
            lblnormal46.Text = connection.reader(6)
            cmbrst46.Text = connection.reader(5)


            GroupBox46.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same pattern for ascno 47 and the slot 47 controls.
    ''' </summary>
    Sub datashow47()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read

            lblp47.Text = connection.reader(3)
            lblnormal47.Text = connection.reader(6)
            cmbrst47.Text = connection.reader(5)


            GroupBox47.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same pattern for ascno 48 and the slot 48 controls.
    ''' </summary>
    Sub datashow48()
        connection.cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read

            lblp48.Text = connection.reader(3)
            lblnormal48.Text = connection.reader(6)
            cmbrst48.Text = connection.reader(5)


            GroupBox48.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Saves the current test's results and advances. It does nothing beyond a message if result
    ''' 13, 14 or 15 reads "Infinity", so no grid cell is written and saveprint is not called in
    ''' that case.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates all three comparisons, and any one box showing exactly "Infinity"
        ' (case-sensitive) blocks the save.
        If cmbrst13.Text = "Infinity" Or cmbrst14.Text = "Infinity" Or cmbrst15.Text = "Infinity" Then
            MsgBox("<-- Please Check Value - [ Infinity ]")
        Else
            ' The haemoglobin result gets the percentage appended to the combo box text itself, so
            ' the suffixed value is what the loop below copies. For example, 13.5 with txthbper 92
            ' becomes "13.5   /   92 %". Only the two spellings shown match.
            If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" Then
                cmbrst1.Text = cmbrst1.Text & "   /   " & txthbper.Text & " %"
            End If

            ' For every row of the other form's result grid, column 0 is compared against each of
            ' the 48 parameter labels, and on a match column 2 receives that slot's result. A row
            ' is overwritten by each matching label in turn, so if two slots carry the same
            ' parameter name, the higher-numbered slot's value is the one that remains. Rows
            ' matching no label keep their earlier column 2 value.
            For a As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
                If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp1.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst1.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp2.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst2.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp3.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst3.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp4.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst4.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp5.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst5.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp6.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst6.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp7.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst7.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp8.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst8.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp9.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst9.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp10.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst10.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp11.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst11.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp12.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst12.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp13.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst13.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp14.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst14.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp15.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst15.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp16.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst16.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp17.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst17.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp18.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst18.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp19.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst19.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp20.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst20.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp21.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst21.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp22.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst22.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp23.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst23.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp24.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst24.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp25.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst25.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp26.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst26.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp27.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst27.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp28.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst28.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp29.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst29.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp30.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst30.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp31.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst31.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp32.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst32.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp33.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst33.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp34.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst34.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp35.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst35.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp36.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst36.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp37.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst37.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp38.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst38.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp39.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst39.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp40.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst40.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp41.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst41.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp42.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst42.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp43.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst43.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp44.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst44.Text
                    End If
                    ' Slots 45 to 48 are the ones filled by the datashow methods above.
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp45.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst45.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp46.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst46.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp47.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst47.Text
                    End If
                    If testreportfindingsingle.DataGridView1result.Rows(a).Cells(0).Value = lblp48.Text Then
                        testreportfindingsingle.DataGridView1result.Rows(a).Cells(2).Value = cmbrst48.Text
                    End If

                Next
            ' saveprint runs only after the whole grid has been updated, so it sees every result
            ' from this form.
            testreportfindingsingle.saveprint()
            ' Val parses the remaining count and the decremented number is written back as text.
            ' For example, "3" becomes "2", and text that does not parse counts as 0 and becomes
            ' "-1".
            Label3.Text = Val(Label3.Text) - 1
            ' When tests remain selected, the current row's name is copied into both the other
            ' form and Label23. Label23 must be set first because testload, shownesttest and
            ' testnamelink run after it in this order and the queries in this form read Label23.
            If testreportfindingsingle.DataGridView1selecttest.RowCount > 0 Then

                testreportfindingsingle.txttestname.Text = testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value


                Label23.Text = testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value

                testload()

                shownesttest()

                testnamelink()

            End If

            ' The text is compared numerically, so "0" matches. This check runs after the next
            ' test has already been loaded above. At zero, column 6 of every DataGridView2 row is
            ' set to True, focus returns to testreportfindingsingle.Button1 and this form closes.
            If Label3.Text = 0 Then
                For i As Integer = 0 To testreportfindingsingle.DataGridView2.Rows.Count - 1
                    testreportfindingsingle.DataGridView2.Rows(i).Cells(6).Value = True
                Next
                testreportfindingsingle.Button1.Select()
                Me.Close()
            End If
        End If

    End Sub
    ''' <summary>
    ''' This handler and the other empty ones below carry no Handles clause and have no body, so
    ''' they add no behaviour in this class.
    ''' </summary>
    Private Sub cmbrst1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Sets cmbrst9 to 100 minus the sum of results 5 to 8, but only when the first label is
    ''' upper-case HAEMOGLOBIN and the group is HAEMOGRAM (CBC). For example, 60, 30, 4 and 1 give
    ''' 5. Val reads non-numeric text as 0. KeyPress fires before the typed character reaches the
    ''' text, so the sum uses the value without the key just pressed.
    ''' </summary>
    Private Sub cmbrst5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Recomputes the same remainder when cmbrst9's selection changes, so any item picked from its
    ''' list is replaced by the computed value.
    ''' </summary>
    Private Sub cmbrst9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same remainder calculation as cmbrst5_KeyPress, run from keys typed into cmbrst6.
    ''' </summary>
    Private Sub cmbrst6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same remainder calculation, run from keys typed into cmbrst7. The cmbrst8 key handler below
    ''' has no body, so typing there does not trigger a recompute from that handler.
    ''' </summary>
    Private Sub cmbrst7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub

    Private Sub cmbrst7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves focus to the second result box, and all other keys are left to the default
    ''' handling.
    ''' </summary>
    Private Sub cmbrst1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbrst2.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' On every key typed into the first result box, DataGridView1 is emptied, shown and refilled
    ''' with the defultvalue column of every parameter in the group, in ascno order. The grid is
    ''' requeried on each keystroke. It must have at least one column for Rows.Add to succeed.
    ''' </summary>
    Private Sub cmbrst1_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles cmbrst1.KeyPress
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        connection.cmd = New OleDbCommand("select defultvalue from testnameerp where testgroupname=?  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read

            ' A one-element array fills only the first cell of each new row. An empty group leaves
            ' the grid shown but with no rows.
            Dim obj As Object() = New Object(0) {}
            obj(0) = connection.reader(0)
            DataGridView1.Rows.Add(obj)

        End While
        ' Closes the shared reader so Button1's follow-up calls and the datashow methods can query
        ' the connection again.
        connection.reader.Close()
    End Sub
End Class
