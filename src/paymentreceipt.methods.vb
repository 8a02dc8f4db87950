Partial Class paymentreceipt

    ' The menus set the entry type before Show; the quick-account screen saves by lblentrytype,
    ' as its Receipt and Voucher buttons set it.
    Private Sub cmbentrytype_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbentrytype.TextChanged
        If cmbentrytype.Text = "RECEIPT" Then
            lblentrytype.Text = "Receipt"
            Label16.Text = "Receipt"
        ElseIf cmbentrytype.Text = "VOUCHER" Then
            lblentrytype.Text = "Voucher"
            Label16.Text = "Give"
        End If
    End Sub
End Class
