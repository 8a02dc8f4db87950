Imports System.Data.OleDb
Partial Class estimateoutpointofsaleupdate

    ' The new-bill button, as the sale list's Button8 opens its bill screen.
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AddOwnedForm(estimateoutwhosalepos)
        estimateoutwhosalepos.Show()
        estimateoutwhosalepos.lblupdate.Text = "NEW"
    End Sub
End Class
