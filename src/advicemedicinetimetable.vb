' Keeps the medicine time-table names in the grid in step with the advicemecicinetime table.
' Loading fills the grid, the add button inserts the typed name into both, and clicking a row's
' "Delete" cell removes it from both after confirmation. All queries use the cmd, cnt and reader
' objects declared outside this class.
Imports System.Data.OleDb

Public Class advicemedicinetimetable

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DataGridView1.Rows.Add(txttimetablename.Text, "Delete")
        cmd = New OleDbCommand("insert into advicemecicinetime values(?)", cnt)
        cmd.Parameters.AddWithValue("?", txttimetablename.Text)
        cmd.ExecuteNonQuery()
        txttimetablename.Text = "" : txttimetablename.Select()
    End Sub
    Private Sub advicemedicinetimetable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from advicemecicinetime", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            With DataGridView1.Rows
                ' Column 0 takes the record's first field, and column 1 holds the "Delete" text
                ' that CellContentClick treats as the remove trigger.
                .Add(reader(0), "Delete")
            End With
        Loop
        ' Closing the reader frees the shared connection for the commands that follow.
        reader.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        ' Only a click on the "Delete" cell removes a row, and clicks on the name column do
        ' nothing.
        If DataGridView1.CurrentRow.Cells(1).Selected = True Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("delete from advicemecicinetime where medicinetime=?", cnt)
                ' Prefixing "" turns an empty cell value into an empty string rather than Nothing.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.CurrentRow.Cells(0).Value)
                cmd.ExecuteNonQuery()
                ' The removed name goes back into the text box before its row is dropped, so
                ' Button6 can add it again.
                txttimetablename.Text = DataGridView1.CurrentRow.Cells(0).Value
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.easyhindityping.com/")
    End Sub
End Class
