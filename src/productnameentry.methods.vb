Imports System.Data.OleDb
Partial Class productnameentry

    Sub stockupdate()
        Dim s As Decimal
        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbproductname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            If IsDBNull(reader(0)) Then
                s = 0
            Else
                s = reader(0)
            End If
        End While
        reader.Close()
        cmd = New OleDbCommand("update productname set Qty_Loose=?,totallooseqty=?,qty=? where productname=?", cnt)
        cmd.Parameters.AddWithValue("?", CStr(s))
        cmd.Parameters.AddWithValue("?", s)
        cmd.Parameters.AddWithValue("?", s)
        cmd.Parameters.AddWithValue("?", cmbproductname.Text)
        cmd.ExecuteNonQuery()
    End Sub

End Class
