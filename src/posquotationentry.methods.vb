Imports System.Data.OleDb
Partial Class posquotationentry

    Public Sub stockeffect()
        posstockmaintain = 0
        cmd = New OleDbCommand("select posstockmaintain from salessetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            posstockmaintain = reader(0)
        End While
        reader.Close()
        If posstockmaintain = 1 Then
            For a As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(13).Value))
                reader = cmd.ExecuteReader
                If reader.HasRows Then
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val(Val(DataGridView1saleentry.Rows(a).Cells(2).Value)) & " where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(13).Value))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()
            Next
        End If
    End Sub

End Class
