''' <summary>
''' Alert pop-up: shows the message its callers put in lblalertname. Escape or Enter closes it.
''' </summary>
Public Class massagealert

    Private Sub massagealert_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Enter Then
            Me.Close()
        End If
    End Sub

End Class
