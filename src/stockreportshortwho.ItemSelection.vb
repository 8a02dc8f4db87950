' Shows the summed totalstock of the product in the current item-grid row whenever the selection
' changes, querying stockentry through the class's cnt, cmd and reader.
Imports System.Data.OleDb

Partial Public Class stockreportshortwho
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1itemlist_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1itemlist.SelectionChanged
        If DataGridView1itemlist.Rows.Count > 0 Then
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            ' Starts at 0 so that no matching rows, or a NULL sum, display 0.
            lblqtydata.Text = "0"
            While (reader.Read())
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = Val(lblqtydata.Text) + 0
                Else
                    lblqtydata.Text = Val(lblqtydata.Text) + reader.Item(0)
                End If
            End While
            ' Closes the reader so that later commands on cnt can run.
            reader.Close()
        End If
    End Sub

End Class
