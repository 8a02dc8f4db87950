<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class journalentryproperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(12, 27)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(240, 20)
        Me.txtentryno.TabIndex = 0
        '
        'journalentryproperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 135)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Name = "journalentryproperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "journalentryproperties"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
End Class
