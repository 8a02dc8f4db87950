Partial Class salereportwholsale

    Sub billinfo()
        ' This report has no user/time labels and its rows carry no user or time cells, so there
        ' is nothing for the bill info to show here.
    End Sub

    ' Enter on the bill mode lists the flex bills of that mode in the date range (invmodesaleflex, which nothing else
    ' calls), as Enter on the doctor lists that doctor's bills; Enter on one of them opens it in saleflexentry.
    Private Sub cmbinvmode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbinvmode.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1registrationrpt.Rows.Clear()
            invmodesaleflex()
        End If
    End Sub

End Class
