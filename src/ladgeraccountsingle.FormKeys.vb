' Attaches a handler with an empty body to the form's own KeyDown event.
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    Private Sub ladgeraccountsingle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
End Class
