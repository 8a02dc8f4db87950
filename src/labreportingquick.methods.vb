Partial Class labreportingquick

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

End Class
