Imports System.Data.OleDb
Partial Class purreport

    Sub purchaseiteminfo()
        datagrideview1itemname.Rows.Clear()
        datagrideview1itemname.Show()
        cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            datagrideview1itemname.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20))
        End While
        reader.Close()
    End Sub

End Class
