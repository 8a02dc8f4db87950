' Lets the user pick a lab test for the sample entry form from a grid of test name, group and id,
' loaded on open and narrowed by the group chosen on that form. Typing into the grid builds a
' search string in lblsearch, and each keystroke re-queries the testname table while the name
' column is current. Enter looks up the chosen test's net cost and writes it back into the sample
' entry form. Escape returns focus there, optionally saving first. The handlers share the cmd,
' reader and cnt objects declared outside this class, so each reader is closed before the next
' command runs.
Imports System.Data.OleDb
Public Class inventortestnamesamplehospital
    ''' <summary>
    ''' Set to 1 at the start of each keypress, which selects the contains-style LIKE pattern in the
    ''' search below.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell. Keypress searching runs only when it is 0, the test
    ''' name column. It keeps its last value when the grid has no rows.
    ''' </summary>
    Dim curcell, counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Greys out every row that has any of its three cells selected and resets all other rows to
    ''' black on white. This keeps the highlight on the whole row, not just the clicked cell.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim row As Integer = 0
        For row = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(row).Cells(0).Selected = True _
            Or DataGridView1.Rows(row).Cells(1).Selected = True _
            Or DataGridView1.Rows(row).Cells(2).Selected = True Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = System.Drawing.Color.Gray
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = System.Drawing.Color.White
            Else
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = System.Drawing.Color.White
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = System.Drawing.Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter confirms the current row, Escape leaves for the sample entry form, and F3 opens the
    ''' test name form owned by this one.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With no rows, CurrentRow would be Nothing, so the handler stops here before reading
            ' it.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("<-- Please Add Account Name --->")
                Exit Sub
            End If
            Try
                ' The rate and charge boxes both get the same net test cost. If several rows match
                ' the name, the last one read wins.
                cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    sampleentry.txttestnamenew.Text = DataGridView1.CurrentRow.Cells(0).Value
                    sampleentry.txtratenew.Text = reader.Item(0)
                    sampleentry.txtchergenew.Text = reader.Item(0)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Focus moves to the charge box before closing so the user can adjust the copied cost
            ' straight away.
            sampleentry.txtchergenew.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            ' The checkbox mirrors the escautosavebillmsg setting loaded in the Load handler.
            If CheckBox1escsave.Checked = True Then
                If MsgBox("<-- DO YOU WANT TO SAVE --> ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                    sampleentry.savesamplenew()
                    sampleentry.cmbtestname.Text = ""
                    sampleentry.cmbtestname.Select()
                    Me.Close()
                End If
            Else
                sampleentry.cmbtestname.Text = ""
                sampleentry.cmbtestname.Select()
                Me.Close()
            End If
            ' These lines run after either branch above. The field is cleared, focus returned and
            ' the form closed whatever answer the save prompt got.
            sampleentry.cmbtestname.Text = ""
            sampleentry.cmbtestname.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testname)
            testname.Show()
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid first, then reads two settings into checkboxes. Only the settings queries are
    ''' inside the Try.
    ''' </summary>
    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        ' An empty group on the sample entry form lists every test. Otherwise only tests whose
        ' testgroup equals that text are listed.
        If sampleentry.cmbgroup.Text = "" Then
            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2))
            End While
            reader.Close()
            DataGridView1.Select()
        Else
            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2))
            End While
            reader.Close()
            DataGridView1.Select()
        End If
        ' Each settings row overwrites the checkbox, so with several rows the last one decides.
        Try
            cmd = New OleDbCommand("select sampleentryautolabname from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' chklabname is checked only when sampleentryautolabname equals 1.
                If reader.Item(0) = 1 Then
                    chklabname.Checked = True
                Else
                    chklabname.Checked = False
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select escautosavebillmsg from samplesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If reader.Item(0) = "Y" Then
                    CheckBox1escsave.Checked = True
                Else
                    CheckBox1escsave.Checked = False
                End If
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the search text one character at a time and reloads the grid with matching tests. Any
    ''' database error closes the shared reader and is shown in a message box.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control keys other than backspace (Asc 8) leave the search text unchanged and
            ' trigger no query.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
                'go ahead no thing
            Else
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        ' Backspace drops the last character. The emptiness check stops Remove
                        ' from being called on an empty string.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text += e.KeyChar
                End If
                ' Searching happens only while suggest.sign is 0. Otherwise the text is still
                ' collected in lblsearch, but the grid is left alone.
                If suggest.sign = 0 Then

                    ' CurrentCell is read only when rows exist. After a search that returned
                    ' nothing, curcell keeps its previous column.
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    If sampleentry.cmbgroup.Text = "" Then
                        ' Only typing in the test name column filters. In the other columns the
                        ' grid stays as it is.
                        If curcell = 0 Then
                            If likeproduct = 0 Then
                                DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Else
                                DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                                ' This is the pattern used, since likeproduct is 1. Typing "c"
                                ' then "b" gives lblsearch "cb" and the pattern "%cb%", matching
                                ' "cb" anywhere in the name.
                                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                            End If
                            reader = cmd.ExecuteReader
                            While reader.Read = True
                                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2))
                            End While
                            reader.Close()
                        End If
                    Else
                        If curcell = 0 Then
                            If likeproduct = 0 Then
                                DataGridView1.Rows.Clear()
                                ' The two parameters are bound by position, so the group value
                                ' must be added before the name pattern to match the placeholder
                                ' order.
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=? and testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
                                cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Else
                                DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=? and testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
                                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                            End If
                            reader = cmd.ExecuteReader
                            While reader.Read = True
                                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2))
                            End While
                            reader.Close()
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the row highlighting from the click handler after arrow-key moves, so the grey bar
    ''' follows the keyboard selection.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Dim row As Integer = 0
        For row = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(row).Cells(0).Selected = True _
            Or DataGridView1.Rows(row).Cells(1).Selected = True _
            Or DataGridView1.Rows(row).Cells(2).Selected = True Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = System.Drawing.Color.Gray
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = System.Drawing.Color.White
            Else
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = System.Drawing.Color.White
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = System.Drawing.Color.Black
            End If
        Next
    End Sub
End Class
