''' <summary>
''' Class whose only handler, for Label30 clicks, has an empty body.
''' </summary>
Public Class receiptsetup

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click

    End Sub
End Class
