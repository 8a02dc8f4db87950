' Pressing the Up or Down arrow in TextBox1 moves focus to DataGridView1, so the user can go from
' typing in the box to its rows.
Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Up Then
            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1.Select()
        End If
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs)


    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub


End Class
