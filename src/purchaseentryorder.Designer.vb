<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchaseentryorder

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'purchaseentryorder
        '
        Me.Name = "purchaseentryorder"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
