' Copies account names from salegreenveg into salegreenvegdetails rows that share an entry number:
' Button1 loads the entry number and account name into grid columns 0 and 1, and Button2 writes
' each grid row back, so names can be edited between the clicks.
Imports System.Data.OleDb
Public Class salebillgreenvegerrorupdate

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Clearing first stops repeated loads from duplicating rows.
            DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select accountname,entryno from salegreenveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(1), reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            reader.Close()
            cmd = New OleDbCommand("update salegreenvegdetails set accountname=? where entryno=?", cnt)
            ' OleDb binds "?" markers by position, so the account name must be added before the
            ' entry number.
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        MsgBox("<-- Success -->")
    End Sub
End Class
