Imports System.Data.OleDb
Partial Public Class moneyreceipt

    ''' <summary>
    ''' Lists the earlier money receipts of the registration typed in TextBox1 in DataGridView1recno
    ''' (none while TextBox1 is empty).
    ''' </summary>
    Public Sub gridfill()
        Try
            Dim ds As New DataSet
            Dim da As New OleDbDataAdapter("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=? order by recno asc", cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Val(TextBox1.Text))
            da.Fill(ds, "moneyreceiptamt")
            DataGridView1recno.DataSource = ds.Tables("moneyreceiptamt")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
