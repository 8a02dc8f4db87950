' Shows the rows of the testname table in a grid and lets the user pick tests into the opd form.
' On load the grid is filled from the database, limited to the group in
' tortanix.sampleentry.cmbgroup when one is set, and two checkboxes are set from settings tables.
' Keys typed in the grid build a search string in lblsearch that reloads the grid by substring
' match on test name. A click or Enter adds the current row's test name to opd's lab test grid and
' to its comma-separated RichTextBox list. The cmd and reader variables are reused for every
' query, so each reader is closed before the next command runs.
Imports System.Data.OleDb

Public Class inventortestnameopddr
    ''' <summary>
    ''' Picks the LIKE pattern in KeyPress: 0 gives a prefix match and any other value gives a
    ''' substring match.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' curcell holds the current grid column and keeps its previous value when the grid has no
    ''' rows.
    ''' </summary>
    Dim curcell, counter As Integer
    Dim CompanyName, groupname As String

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A negative RowIndex means the column header was clicked, and there is then no test to
        ' add.
        If e.RowIndex < 0 OrElse DataGridView1.CurrentRow Is Nothing Then Exit Sub

        opd.txttestname.BackColor = Color.Aquamarine


        opd.DataGridView1labtest.Rows.Add(DataGridView1.CurrentRow.Cells(0).Value)

        ' The comma goes in only between names, so the first pick does not start the list with a
        ' comma.
        If opd.RichTextBox1.Text = "" Then
            opd.RichTextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
        Else

            opd.RichTextBox1.Text = opd.RichTextBox1.Text & "," & DataGridView1.CurrentRow.Cells(0).Value

        End If

        ' Moves the caret to the end of the list with no selection, ready for the next name.
        opd.RichTextBox1.Select(opd.RichTextBox1.Text.Length, 0)

        ' Clears the typed search so the next key press starts a new search.
        lblsearch.Text = ""

        Dim I As Integer
        ' Paints the row holding a selected cell of the first three columns gray on white and
        ' resets every other row, so only the picked row stands out.
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Cells(0).Selected = True Or DataGridView1.Rows(I).Cells(1).Selected = True Or DataGridView1.Rows(I).Cells(2).Selected = True Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape clears and focuses opd's test name box before closing, so the user can type again
        ' there.
        If e.KeyCode = Keys.Escape Then
            opd.txttestname.Text = ""

            opd.txttestname.Select()
            Me.Close()

        End If


        If e.KeyCode = Keys.Enter AndAlso DataGridView1.CurrentRow IsNot Nothing Then

            opd.txttestname.BackColor = Color.Aquamarine

            opd.DataGridView1labtest.Rows.Add(DataGridView1.CurrentRow.Cells(0).Value)

            If opd.RichTextBox1.Text = "" Then
                opd.RichTextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
            Else

                opd.RichTextBox1.Text = opd.RichTextBox1.Text & "," & DataGridView1.CurrentRow.Cells(0).Value

            End If
            opd.RichTextBox1.Select(opd.RichTextBox1.Text.Length, 0)

            lblsearch.Text = ""

        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If (e.KeyCode = Keys.F3) Then
            ' Owning the testname form keeps it in front of this one while both are open.
            Me.AddOwnedForm(tortanix.testname)

            tortanix.testname.Show()

        End If
    End Sub
    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()

        ' An empty group box loads every test, and otherwise only tests whose testgroup equals the
        ' box text are loaded.
        If tortanix.sampleentry.cmbgroup.Text = "" Then
            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname", cnt)
            reader = cmd.ExecuteReader


            Do While reader.Read = True
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()
            DataGridView1.Select()

        Else

            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", tortanix.sampleentry.cmbgroup.Text)
            reader = cmd.ExecuteReader


            Do While reader.Read = True
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()
            DataGridView1.Select()

        End If

        Try
            cmd = New OleDbCommand("select sampleentryautolabname from settingoption", cnt)
            reader = cmd.ExecuteReader
            Do While (reader.Read = True)
                ' A value of 1 ticks chklabname. If the table holds several rows, the last row
                ' read decides the state.
                If reader(0) = 1 Then

                    chklabname.Checked = True

                Else
                    chklabname.Checked = False
                End If

            Loop
            reader.Close()
            cmd = New OleDbCommand("select escautosavebillmsg from samplesetup", cnt)
            reader = cmd.ExecuteReader
            Do While (reader.Read = True)
                ' Only an exact "Y" ticks the box, and any other value clears it.
                If reader(0) = "Y" Then

                    CheckBox1escsave.Checked = True

                Else
                    CheckBox1escsave.Checked = False
                End If

            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace are ignored. Asc of the Backspace character
            ' is 8, which equals Keys.Back.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then
            Else
                If Asc(e.KeyChar) = Keys.Back Then
                    If Not lblsearch.Text = "" Then
                        ' Drops the last typed character and does nothing when lblsearch is
                        ' already empty.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)

                    End If
                Else

                    lblsearch.Text = lblsearch.Text & e.KeyChar

                End If
                ' The reload runs only when sign is 0 and the current cell is in the first column,
                ' the test name column.
                If sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            DataGridView1.Rows.Clear()
                            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                            cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            reader = cmd.ExecuteReader


                            Do While reader.Read = True
                                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2))

                            Loop
                            reader.Close()
                        Else

                            DataGridView1.Rows.Clear()
                            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                            ' The text is wrapped in % on both sides, so typing "hb" matches any
                            ' test name containing "hb".
                            cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                            reader = cmd.ExecuteReader


                            Do While reader.Read = True
                                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2))

                            Loop
                            reader.Close()

                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp


        Dim I As Integer
        ' Repeats the CellClick highlighting after arrow and other keys move the current cell.
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Cells(0).Selected = True Or DataGridView1.Rows(I).Cells(1).Selected = True Or DataGridView1.Rows(I).Cells(2).Selected = True Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.White


            Else
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

    End Sub

End Class
