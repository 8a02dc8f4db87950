Partial Public Class inventoryaccountlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CellClick also fires on header cells, where e.RowIndex is -1, so any row lookup added here
    ''' must check for that first.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
    End Sub

    ''' <summary>
    ''' This fires only when the cell's content itself is clicked.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

End Class
