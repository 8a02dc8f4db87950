' Maintains the list of fees kept in the feesetup table and shows them in DataGridView2, with a
' Delete link in the fourth column. On load the form fills the grid and reads the current user's
' lock flags from userlock to enable or disable adding and editing. Button5 inserts a fee and
' appends it to the grid, and clicking Delete removes every matching row from both. All queries go
' through the shared cmd, reader and cnt objects, so cnt must already be open and each reader must
' be closed before the next command runs.
Imports System.Data.OleDb

Public Class feesetup
    Private Sub feesetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDb.OleDbCommand("select * from feesetup", cnt)
            reader = cmd.ExecuteReader
            ' Columns are read by position, so the first three grid columns follow the table's
            ' column order.
            Do While reader.Read
                DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Delete")
            Loop
            reader.Close()

            ' These are the lock flags for the user named on homepage, where 1 means locked. If
            ' several rows match, the last row read decides the state of the controls.
            cmd = New OleDbCommand("select feeentry,feeupdate,feedelete from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read

                If reader.Item(0) = 1 Then
                    Button5.Enabled = False
                    Label1.Text = "[  Entry Lock  ]"
                Else
                    Button5.Enabled = True
                    Label1.Text = "---"
                End If


                ' Either flag disables the whole grid, which blocks the Delete buttons too.
                If reader.Item(1) = 1 Or reader.Item(2) = 1 Then
                    Me.DataGridView2.Enabled = False
                    Label2.Text = "[  Update And Delete Lock  ]"
                Else
                    Me.DataGridView2.Enabled = True
                    Label2.Text = "---"
                End If

            Loop
            reader.Close()

        Catch ex As Exception
            ' Closing the reader here keeps it from blocking later commands on the shared
            ' connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The grid row is added after the insert succeeds.
        Try
            ' OleDb binds the ? placeholders by position and ignores their names, so the
            ' parameters must be added in the table's column order.
            cmd = New OleDb.OleDbCommand("insert into feesetup values(?, ?, ?)", cnt)
            cmd.Parameters.AddWithValue("@nameoffee", Me.cmbpatienttype.Text)
            cmd.Parameters.AddWithValue("@feeamount", txtpaidfee.Text)
            cmd.Parameters.AddWithValue("@feetype", ComboBox1.Text)
            cmd.ExecuteNonQuery()
            DataGridView2.Rows.Add(Me.cmbpatienttype.Text, txtpaidfee.Text, ComboBox1.Text, "Delete")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' Only a click in the fourth column, the Delete text, starts a removal.
        If DataGridView2.CurrentRow.Cells(3).Selected = True Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView2.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' Every row with this fee name is deleted from the table and from the grid.
                cmd = New OleDb.OleDbCommand("delete from feesetup where nameoffee=?", cnt)
                cmd.Parameters.AddWithValue("@nameoffee", DataGridView2.CurrentRow.Cells(0).Value & "")
                cmd.ExecuteNonQuery()
                ' The name is captured before the removal because CurrentRow changes once its row
                ' is gone. Appending an empty string turns a Nothing value into text.
                Dim feeName As String = DataGridView2.CurrentRow.Cells(0).Value & ""
                DataGridView2.Rows.Remove(DataGridView2.CurrentRow())
                ' Walking backwards keeps the remaining indices valid while rows are removed. The
                ' new-row placeholder is skipped because it cannot be removed.
                For i As Integer = DataGridView2.Rows.Count - 1 To 0 Step -1
                    If Not DataGridView2.Rows(i).IsNewRow AndAlso String.Equals(DataGridView2.Rows(i).Cells(0).Value & "", feeName, StringComparison.OrdinalIgnoreCase) Then
                        DataGridView2.Rows.RemoveAt(i)
                    End If
                Next
            End If
        End If
    End Sub

   
    Private Sub cmbpatienttype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttype.KeyDown
        ' Enter acts like Tab and moves focus to the next control.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbpatienttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatienttype.SelectedIndexChanged

    End Sub

    Private Sub txtpaidfee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaidfee.KeyDown
        ' Same Enter-to-Tab behaviour as the fee name box.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpaidfee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpaidfee.KeyPress

    End Sub

    Private Sub txtpaidfee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpaidfee.TextChanged

    End Sub
End Class
