''' <summary>
''' A form that fills its bill-number box with the invoice number from the saleentry form when it
''' loads; its other handlers are empty.
''' </summary>
Public Class saleprofit
    Private Sub saleprofit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This copies the value once, at load, so later edits to saleentry's invoice box do not
        ' show here.
        txtbillno.Text = saleentry.txtinvno.Text

    End Sub
    Private Sub txtbillno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbillno.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1profit_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1profit.CellContentClick

    End Sub
End Class
