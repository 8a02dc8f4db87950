Imports System.Data.OleDb
Partial Class stockreportshortwhoerp2025

    Sub iteminfodetals()
        If DataGridView1itemlist.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                cmd = New OleDbCommand("select hsncode,saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    lblhsncode.Text = reader(0)
                    lblgstper.Text = reader(1)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        DataGridView1itemlist.Select()
    End Sub

End Class
