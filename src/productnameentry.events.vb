Partial Public Class productnameentry

    ' Opening stock: the tick shows the batch boxes, and Enter on the expiry box (the last of them)
    ' puts the batch into DataGridView1opening in the order Save reads it (batch, qty, loose, MRP,
    ' sale, trade, purchase, expiry).
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            GroupBox4.Show()
            txtbatch.Select()
        Else
            GroupBox4.Hide()
        End If
    End Sub

    Private Sub DateTimePicker1exp_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1exp.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtbatch.Text = "" Then
                MsgBox("<--- Please Enter Batch Code --->")
                txtbatch.Select()
                Exit Sub
            End If
            DataGridView1opening.Rows.Add(txtbatch.Text, txtoppqty.Text, txtloose.Text, txtmrp.Text, txtsale.Text, txttrade.Text, txtpur.Text, DateTimePicker1exp.Text)
            txtbatch.Select()
        End If
    End Sub
End Class
