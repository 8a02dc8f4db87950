' Handles Button1's click on this Windows Forms form by doing nothing.
Partial Public Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

End Class
