Public Class breakageexpiry

    ''' <summary>
    ''' Lists the batches in stock of the product named in cmbproductnamebr.
    ''' </summary>
    Public Sub showbatchdetail()
        Try
            Dim ds As New DataSet
            Dim adp As New OleDb.OleDbDataAdapter("select batchno,totalstock,mrprate,purrate,expirydate from stockentry where productname=? and totalstock>0", cnt)
            adp.SelectCommand.Parameters.AddWithValue("?", cmbproductnamebr.Text)
            adp.Fill(ds, "stockentry")
            DataGridView1registrationrpt.DataSource = ds.Tables("stockentry")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
