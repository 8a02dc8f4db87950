Imports System.Data.OleDb
''' <summary>
''' Test name editor (ERP). The report screens put a test name in TextBox1; DataGridView1 then lists
''' the test groups of that name, and they read the group from its current row and fill the
''' group details and its parameters (DataGridView2).
''' </summary>
Public Class testnameerpedit

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        DataGridView1.Rows.Clear()
        Dim cmd1 As New OleDbCommand("select groupname from testgroupname where groupname like ? order by groupname asc", cnt)
        cmd1.Parameters.AddWithValue("?", TextBox1.Text & "%")
        Dim reader1 As OleDbDataReader = cmd1.ExecuteReader
        While reader1.Read
            DataGridView1.Rows.Add(reader1(0))
        End While
        reader1.Close()
    End Sub

End Class
