' Handles grid keys: F3 reveals GroupBox4 and focuses cmbgroupname, Escape closes this form, and
' Enter copies the current row's second and third cells into ladgeraccountsingleveg before showing
' it.
Imports System.Data.OleDb

Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
            cmbgroupname.Select()

        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            ladgeraccountsingleveg.txtname.Text = DataGridView1.CurrentRow.Cells(1).Value
            ladgeraccountsingleveg.TextBox1.Text = DataGridView1.CurrentRow.Cells(2).Value
            ' Making it an owned form keeps it above this form and closes it when this form
            ' closes.
            Me.AddOwnedForm(ladgeraccountsingleveg)
            ladgeraccountsingleveg.Show()

        End If
    End Sub

End Class
