Imports System.Data.OleDb
Partial Class ipdservicegroupwise

    Sub ipdgroupsummary()
        Try
            DataGridView1ipdgroupsummary.Rows.Clear()
            cmd = New OleDbCommand("select servicegroup,sum(qty),sum(amount),sum(receiveamt) from ipdservice where regbillno=? group by servicegroup", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1ipdgroupsummary.Rows.Add(reader(0), "", "", reader(1), reader(2), "", "", "", txtname.Text, txtregno.Text, reader(3), reader(0), "")
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
