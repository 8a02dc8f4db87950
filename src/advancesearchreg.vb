Imports System.Data.OleDb

''' <summary>
''' Registration pick list: typing a name lists the registrations whose name holds it; Enter on a
''' row puts its reg no into the box of the caller Label6 names and closes the list, Escape closes
''' it; on closing, newtestdone (which disables itself before opening it) is enabled again.
''' </summary>
Public Class advancesearchreg

    Private Sub advancesearchreg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, TextBox1.TextChanged
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select distinct regid,namepatient,mob1 from registration where namepatient like ?", cnt)
        cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
        End While
        reader.Close()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter And DataGridView1.Rows.Count > 0 Then
            If Label6.Text = "newtestdone" Then
                newtestdone.cmbregno.Text = DataGridView1.CurrentRow.Cells(0).Value
            End If
            If Label6.Text = "blood" Then
                bloodrequestformat.cmbregno.Text = DataGridView1.CurrentRow.Cells(0).Value
            End If
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub advancesearchreg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Label6.Text = "newtestdone" Then
            newtestdone.Enabled = True
        End If
    End Sub

End Class
