Public Class runsetupfirsttime

    ''' <summary>
    ''' Once the login has loaded, runs the setup screen's "Update Database (Setup)", which sets
    ''' runsetupauto back to 0 and closes the login. The timer waits because the login opens this
    ''' form in the middle of reading settingoption through the shared reader, which the setup closes.
    ''' </summary>
    Private Sub runsetupfirsttime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        updatesoftware.Show()
        updatesoftware.Button1.PerformClick()
        Me.Close()
    End Sub
End Class
