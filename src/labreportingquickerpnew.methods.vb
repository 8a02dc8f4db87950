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
    ''' as the test master keeps them (testname, its parameters in testnamedetail, in their order),
    ''' and shows the first booked test in lblnexttest.
    ''' </summary>
    Sub newaddtest()
        For t As Integer = 0 To DataGridView1confirmtest.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select d.parameter,d.normalvalue,d.lowervalue,d.uppervalue,d.unit,d.parameter2print,d.remarks from testnamedetail d,testname t where d.testid=t.testid and t.testname=? order by d.ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1confirmtest.Rows(t).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1result.Rows.Add(reader(0) & "", reader(1) & "", "", cmbsampleentryno.Text, DataGridView1confirmtest.Rows(t).Cells(2).Value, cmbregno.Text, reader(2) & "", reader(3) & "", reader(4) & "", 0, reader(5) & "", 0, 0, 0, 0, reader(6) & "", 0, DataGridView1confirmtest.Rows(t).Cells(0).Value)
            End While
            reader.Close()
        Next
        If DataGridView1confirmtest.Rows.Count > 0 Then lblnexttest.Text = "" & DataGridView1confirmtest.Rows(0).Cells(0).Value
    End Sub

End Class
