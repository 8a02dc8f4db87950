Public Class serviceform

    ' The dashboard of login type SERVICEWORK: its menu opens the job card of service work.
    Private Sub JobEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobEntryToolStripMenuItem.Click
        Me.AddOwnedForm(newjobentry)
        newjobentry.Show()
    End Sub
End Class
