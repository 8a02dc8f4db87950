''' <summary>
''' Maintains the departmententry table (code, name, under-group) through one form: a grid lists
''' every row, a grid click loads a row for update or delete, and otherwise Button1 inserts a new
''' row under the next free code. Each action first reloads the grid with gridfill and checks for
''' duplicate names against grid column 1, then writes and re-queries. The cmd and reader fields are
''' declared outside this class and reused on the connection cnt, so each reader is closed before
''' the next command runs. Button visibility switches between insert mode (Button1) and edit mode
''' (Button3, Button4), and new group names are pushed into combo boxes on the testname and
''' diagnosticname forms.
''' </summary>
Public Class groupnameunderentry
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Refresh first so the duplicate check compares against the current table, not rows left
        ' over from an earlier load.
        gridfill()
        If txtdeprtmentname.Text = "" Then
            MsgBox("PLEASE TYPE DEPARTMENT NAME")
            txtdeprtmentname.Select()
            Exit Sub
        End If
        ' Any grid row whose name cell equals the typed name blocks the insert, whatever its code.
        For i As Integer = 0 To DataGridView1dipartment.Rows.Count - 1
            If txtdeprtmentname.Text = DataGridView1dipartment.Rows(i).Cells(1).Value Then
                MsgBox("NO DUBLICATE NAME ENTRY")
                Exit Sub
            End If
        Next
        ' The row is written only if the user answers Yes; No leaves the table and the form
        ' unchanged.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' OleDb parameters are positional, so the AddWithValue order must follow the
                ' table's column order: code, name, under.
                cmd = New OleDb.OleDbCommand("insert into departmententry values(?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.Parameters.AddWithValue("@name", txtdeprtmentname.Text)
                cmd.Parameters.AddWithValue("@under", cmbrednoedit.Text)
                cmd.ExecuteNonQuery()
                ' Both lists on testname are cleared and refilled from the whole table rather than
                ' appended to, so they match the table after the insert.
                tortanix.testname.cmbtestgroup.Items.Clear()
                tortanix.testname.cmbgroupedit.Items.Clear()
                cmd = New OleDb.OleDbCommand("select * from departmententry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    tortanix.testname.cmbtestgroup.Items.Add(reader(1))
                    tortanix.testname.cmbgroupedit.Items.Add(reader(1))
                Loop
                reader.Close()
                gridfill()

                txtdeprtmentname.Focus()
                ' Only groups placed under TREATMENT/DIAGNOSIS go into diagnosticname's lists, and
                ' the new name also becomes their displayed text.
                If cmbrednoedit.Text = "TREATMENT/DIAGNOSIS" Then
                    tortanix.diagnosticname.cmbgroupedit.Text = txtdeprtmentname.Text
                    tortanix.diagnosticname.cmbdiagnosticgroup.Text = txtdeprtmentname.Text
                    tortanix.diagnosticname.cmbdiagnosticgroup.Items.Add(txtdeprtmentname.Text)
                    tortanix.diagnosticname.cmbgroupedit.Items.Add(txtdeprtmentname.Text)
                End If
                txtdeprtmentname.Text = ""
                ' The code advances locally instead of being re-queried: the text "7" plus 1
                ' becomes 8 through late-bound numeric addition.
                txtcode.Text = txtcode.Text + 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab so entry can continue from the keyboard.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcode.TextChanged

    End Sub

    Private Sub txtdeprtmentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeprtmentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdeprtmentname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdeprtmentname.TextChanged

    End Sub
    ''' <summary>
    ''' Clearing first keeps repeated calls from stacking duplicate rows; the grid is always a full
    ''' copy of the table.
    ''' </summary>
    Sub gridfill()
        DataGridView1dipartment.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select * from departmententry", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Order matches the grid columns: button text, name, code, under entry.
            DataGridView1dipartment.Rows.Add("Edit", reader(1), reader(0), reader(2))
        Loop
        reader.Close()
    End Sub

    Private Sub nextcode()
        ' On an empty table max(code)+1 is NULL, which falls back to 1; codes 1, 2 and 5 give 6.
        ' The query returns a single row, so the loop runs once.
        cmd = New OleDb.OleDbCommand("select max(code)+1 from departmententry", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            If IsDBNull(reader(0)) Then
                txtcode.Text = 1
            Else
                txtcode.Text = reader(0)
            End If
        Loop
        reader.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' The form opens in insert mode with the next free code already filled in.
    ''' </summary>
    Private Sub departmententry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Show()
        Button3.Hide()
        Button4.Hide()
        Try
            gridfill()
            nextcode()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        gridfill()
        If txtdeprtmentname.Text = "" Then
            MsgBox("PLEASE TYPE DEPARTMENT NAME")
            txtdeprtmentname.Select()
            Exit Sub

        End If
        For i As Integer = 0 To DataGridView1dipartment.Rows.Count - 1
            ' The row whose code equals the one being edited is skipped, so keeping the same name
            ' on update is not a duplicate; another row with that name still blocks it.
            If txtdeprtmentname.Text = DataGridView1dipartment.Rows(i).Cells(1).Value AndAlso txtcode.Text <> DataGridView1dipartment.Rows(i).Cells(2).Value Then
                MsgBox("NO DUBLICATE NAME ENTRY")
                Exit Sub
            End If
        Next
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' The update is a delete followed by an insert under the same code, run as two
                ' separate commands; an error in the insert is reported in the message box after
                ' the delete has already run.
                cmd = New OleDb.OleDbCommand("delete from departmententry where code=?", cnt)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("insert into departmententry values(?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.Parameters.AddWithValue("@name", txtdeprtmentname.Text)
                cmd.Parameters.AddWithValue("@under", cmbrednoedit.Text)
                cmd.ExecuteNonQuery()

                Button1.Show()
                Button3.Hide()
                Button4.Hide()
                gridfill()
                ' Back to insert mode, with txtcode replaced by a fresh code from the table.
                nextcode()
                If cmbrednoedit.Text = "TREATMENT/DIAGNOSIS" Then
                    tortanix.diagnosticname.cmbgroupedit.Text = txtdeprtmentname.Text
                    tortanix.diagnosticname.cmbdiagnosticgroup.Text = txtdeprtmentname.Text
                    tortanix.diagnosticname.cmbdiagnosticgroup.Items.Add(txtdeprtmentname.Text)
                    tortanix.diagnosticname.cmbgroupedit.Items.Add(txtdeprtmentname.Text)
                End If


                txtdeprtmentname.Text = ""
                txtdeprtmentname.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub DataGridView1dipartment_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1dipartment.CellClick
        ' Cells 2 and 1 hold code and name, per the column order in gridfill; cmbrednoedit is not
        ' loaded from the row, so an update writes whatever under-group it currently shows.
        txtcode.Text = DataGridView1dipartment.CurrentRow.Cells(2).Value
        txtdeprtmentname.Text = DataGridView1dipartment.CurrentRow.Cells(1).Value
        Button1.Hide()
        Button3.Show()
        Button4.Show()
    End Sub

    Private Sub DataGridView1dipartment_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1dipartment.CellContentClick

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        gridfill()
        If txtdeprtmentname.Text = "" Then
            MsgBox("PLEASE TYPE DEPARTMENT NAME")
            txtdeprtmentname.Select()
            Exit Sub
        End If
        ' The same duplicate rule as update applies, excluding the row with the loaded code.
        For i As Integer = 0 To DataGridView1dipartment.Rows.Count - 1
            If txtdeprtmentname.Text = DataGridView1dipartment.Rows(i).Cells(1).Value AndAlso txtcode.Text <> DataGridView1dipartment.Rows(i).Cells(2).Value Then
                MsgBox("NO DUBLICATE NAME ENTRY")
                Exit Sub
            End If
        Next

        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try


                ' Only the row with the loaded code is removed; the lists on the testname and
                ' diagnosticname forms are not changed here.
                cmd = New OleDb.OleDbCommand("delete from departmententry where code=?", cnt)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.ExecuteNonQuery()
                Button1.Show()
                Button3.Hide()
                Button4.Hide()
                gridfill()
                nextcode()
                txtdeprtmentname.Text = ""
                txtdeprtmentname.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbrednoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus on, as in the text boxes.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged

    End Sub
End Class
