' Lists purchase-entry lines whose batch number is blank and lets the user assign one per row.
' Load and Button1 clear the grid and fill it from two queries, one for an empty batch and one for
' a single space. Each grid row holds product, old batch, an editable new batch seeded with "0",
' entry number, invoice date and an "Update" cell. Clicking that cell writes the new batch back to
' the database.
Imports System.Data.oleDb
Public Class productstockblanckbatchdetails
    Private Sub productstockblanckbatchdetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2stockin.Rows.Clear()
        cmd = New OleDbCommand("select productname,batchno,entryno,invdate from purchaseentrydetailest where batchno=''", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Column 2 is seeded with "0" as the new batch value, while column 1 keeps the stored
            ' blank for matching in the update.
            DataGridView2stockin.Rows.Add(reader(0), reader(1), "0", reader(2), reader(3), "Update")
        Loop
        reader.Close()
        ' Rows stored with a single space are not matched by the empty-string query, so this
        ' second pass adds them to the same grid.
        cmd = New OleDbCommand("select productname,batchno,entryno,invdate from purchaseentrydetailest where batchno=' '", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView2stockin.Rows.Add(reader(0), reader(1), "0", reader(2), reader(3), "Update")
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Re-runs the load queries, so rows already given a batch drop out of the list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView2stockin.Rows.Clear()
        cmd = New OleDbCommand("select productname,batchno,entryno,invdate from purchaseentrydetailest where batchno=''", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView2stockin.Rows.Add(reader(0), reader(1), "0", reader(2), reader(3), "Update")
        Loop
        reader.Close()
        cmd = New OleDbCommand("select productname,batchno,entryno,invdate from purchaseentrydetailest where batchno=' '", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView2stockin.Rows.Add(reader(0), reader(1), "0", reader(2), reader(3), "Update")
        Loop
        reader.Close()
    End Sub

    Private Sub DataGridView2stockin_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2stockin.CellContentClick
        ' Only a click on column 5, the "Update" cell, writes anything.
        If DataGridView2stockin.CurrentRow.Cells(5).Selected = True Then
            ' OleDb binds "?" by position, so the four parameters below must stay in this order:
            ' new batch, entry number, product, old batch.
            cmd = New OleDbCommand("update purchaseentrydetailest set batchno=? where entryno=? and productname=? and batchno=?", cnt)
            ' Appending "" turns a Nothing cell value into an empty string before it is bound.
            cmd.Parameters.AddWithValue("?", DataGridView2stockin.CurrentRow.Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView2stockin.CurrentRow.Cells(3).Value)
            cmd.Parameters.AddWithValue("?", DataGridView2stockin.CurrentRow.Cells(0).Value & "")
            ' Matching on the old blank value (empty or single space) keeps the update on the row
            ' that was shown.
            cmd.Parameters.AddWithValue("?", DataGridView2stockin.CurrentRow.Cells(1).Value & "")
            cmd.ExecuteNonQuery()
            MsgBox("< Success >")
        End If
    End Sub
End Class
