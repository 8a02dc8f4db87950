<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diagnosticname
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
        Me.cmbdiagnosticgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdiagnosticgroup = New System.Windows.Forms.Label()
        Me.cmbgroupedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroupedit = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbdiagnosticgroup
        '
        Me.lbl21cmbdiagnosticgroup.AutoSize = True
        Me.lbl21cmbdiagnosticgroup.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbdiagnosticgroup.Name = "lbl21cmbdiagnosticgroup"
        Me.lbl21cmbdiagnosticgroup.Text = "Diagnostic Group"
        '
        'cmbdiagnosticgroup
        '
        Me.cmbdiagnosticgroup.Location = New System.Drawing.Point(12, 27)
        Me.cmbdiagnosticgroup.Name = "cmbdiagnosticgroup"
        Me.cmbdiagnosticgroup.Size = New System.Drawing.Size(240, 21)
        Me.cmbdiagnosticgroup.TabIndex = 0
        '
        'lbl21cmbgroupedit
        '
        Me.lbl21cmbgroupedit.AutoSize = True
        Me.lbl21cmbgroupedit.Location = New System.Drawing.Point(272, 13)
        Me.lbl21cmbgroupedit.Name = "lbl21cmbgroupedit"
        Me.lbl21cmbgroupedit.Text = "Group Edit"
        '
        'cmbgroupedit
        '
        Me.cmbgroupedit.Location = New System.Drawing.Point(272, 27)
        Me.cmbgroupedit.Name = "cmbgroupedit"
        Me.cmbgroupedit.Size = New System.Drawing.Size(240, 21)
        Me.cmbgroupedit.TabIndex = 1
        '
        'diagnosticname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 135)
        Me.Controls.Add(Me.cmbgroupedit)
        Me.Controls.Add(Me.lbl21cmbgroupedit)
        Me.Controls.Add(Me.cmbdiagnosticgroup)
        Me.Controls.Add(Me.lbl21cmbdiagnosticgroup)
        Me.Name = "diagnosticname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "diagnosticname"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbdiagnosticgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroupedit As System.Windows.Forms.Label
    Friend WithEvents cmbdiagnosticgroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbgroupedit As System.Windows.Forms.ComboBox
End Class
