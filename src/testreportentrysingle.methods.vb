Partial Class testreportentrysingle

    Sub testcalu()
        txtcashpay.Text = 0
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            txtcashpay.Text = Val(txtcashpay.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
        Next
        txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
    End Sub

End Class
