Partial Class labreportingquickerpnew

    Sub testcalu()
        txtamount.Text = 0
        txtcashpay.Text = 0
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            txtamount.Text = Val(txtamount.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtcashpay.Text = Val(txtcashpay.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
        Next
        txtnetamt.Text = Val(txtamount.Text) - Val(txtdisamt.Text)
        txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
    End Sub

    ''' <summary>
    ''' Adds the parameters of every confirmed test (DataGridView1confirmtest) to DataGridView1result
    ''' from testnameerp, with the normal range for the patient's gender.
    ''' </summary>
    Sub newaddtest()
        Dim n As Integer = 6
        If UCase(cmbgender.Text).StartsWith("F") Then n = 9
        For t As Integer = 0 To DataGridView1confirmtest.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1confirmtest.Rows(t).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1result.Rows.Add(reader(3), reader(n), reader(5), cmbsampleentryno.Text, DataGridView1confirmtest.Rows(t).Cells(2).Value, cmbregno.Text, reader(n + 1), reader(n + 2), reader(4), 0, reader(4), 0, 0, 0, 0, 0, 0, reader(2))
            End While
            reader.Close()
        Next
    End Sub

End Class
