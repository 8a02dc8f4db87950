''' <summary>
''' Lets the user pick headquarters areas and then lists the accounts in those areas on the
''' areawisesalereport form. The area grid is filled from the headqtr table, on load and again on
''' each keystroke in the search box, with an account count per area. Areas reach the selected grid
''' by Enter in either place or all at once by F3, and Button4 turns that selection into account
''' rows on the report. Every query reuses the shared cmd, reader and cnt, so each reader is closed
''' before the next command runs.
''' </summary>
Public Class hqtlist

    Private Sub hqtlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5.Hide()

        Try
            ' Each area is first added with a count of 0, and the counts are filled in by a second
            ' pass only after this reader is closed.
            cmd = New OleDb.OleDbCommand("select areaname from headqtr ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2companylist.Rows.Add(reader.Item(0), 0)
            Loop
            reader.Close()
            For i = 0 To DataGridView2companylist.Rows.Count - 1
                ' One count query per listed area, matched on the area name in column 0; an area
                ' with no accounts keeps a count of 0.
                cmd = New OleDb.OleDbCommand("select count(accname) from accountnameentry where hqtname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2companylist.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2companylist.Rows(i).Cells(1).Value = reader.Item(0)
                Loop
                reader.Close()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()

    End Sub

    Private Sub txtcomapnyfind_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcomapnyfind.KeyDown


        ' Enter adds the typed text as it stands, even when it matches no listed area.
        If e.KeyCode = Keys.Enter Then
            GroupBox5.Show()
            DataGridView3selectedcom.Rows.Add(txtcomapnyfind.Text)
            txtcomapnyfind.Select()
            Exit Sub
        End If
        ' F3 replaces the whole selection with every area now listed, then empties the list and
        ' moves focus to Button4.
        If e.KeyCode = Keys.F3 Then
            ' The check is on the area list, not the search text, so F3 does nothing useful when
            ' the filter matches no areas.
            If DataGridView2companylist.Rows.Count = 0 Then
                MsgBox("Please Search Company ")
            Else
                DataGridView3selectedcom.Rows.Clear()
                GroupBox5.Show()
                For i = 0 To DataGridView2companylist.Rows.Count - 1
                    DataGridView3selectedcom.Rows.Add(DataGridView2companylist.Rows(i).Cells(0).Value)
                Next
                DataGridView2companylist.Rows.Clear()
                Button4.Select()
            End If

        End If
        If e.KeyCode = Keys.Down Then
            DataGridView2companylist.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub txtcomapnyfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcomapnyfind.TextChanged
        Try
            ' The list is rebuilt from scratch on every change; the text is wrapped in %
            ' wildcards, so typing "nor" matches "North Zone", and an empty box lists every area.
            DataGridView2companylist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select areaname from headqtr where areaname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtcomapnyfind.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2companylist.Rows.Add(reader.Item(0), 0)
            Loop
            reader.Close()
            For i = 0 To DataGridView2companylist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select count(accname) from accountnameentry where hqtname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2companylist.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2companylist.Rows(i).Cells(1).Value = reader.Item(0)
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2companylist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2companylist.CellContentClick

    End Sub

    Private Sub DataGridView2companylist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2companylist.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' CurrentRow is Nothing when the grid has no rows; an area can be added more than once
            ' because existing selections are not checked.
            If DataGridView2companylist.CurrentRow IsNot Nothing Then
                DataGridView3selectedcom.Rows.Add(DataGridView2companylist.CurrentRow.Cells(0).Value)
            End If
            Exit Sub
        End If

    End Sub

    Private Sub DataGridView3selectedcom_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3selectedcom.CellContentClick

    End Sub

    Private Sub DataGridView3selectedcom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3selectedcom.KeyDown
        ' Delete removes just the current selection, while F4 clears them all.
        If e.KeyCode = Keys.Delete AndAlso DataGridView3selectedcom.CurrentRow IsNot Nothing Then
            DataGridView3selectedcom.Rows.Remove(DataGridView3selectedcom.CurrentRow)

        End If
        If e.KeyCode = Keys.F4 Then
            DataGridView3selectedcom.Rows.Clear()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The report is shown before its grid is filled, and any earlier party rows are cleared
        ' first.
        Me.AddOwnedForm(areawisesalereport)
        areawisesalereport.Show()
        Try
            areawisesalereport.DataGridView2partylist.Rows.Clear()


            For i = 0 To DataGridView3selectedcom.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select accname,hqtname from accountnameentry where hqtname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3selectedcom.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Each account row goes in with column 0 set to True, its name and area, and a
                    ' 0 in the last column; an area selected twice adds its accounts twice.
                    areawisesalereport.DataGridView2partylist.Rows.Add(True, reader.Item(0), reader.Item(1), 0)
                Loop
                reader.Close()
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button4.KeyDown
        ' Escape returns focus to the search box so another area can be looked up.
        If e.KeyCode = Keys.Escape Then
            txtcomapnyfind.Select()
        End If
    End Sub
End Class
