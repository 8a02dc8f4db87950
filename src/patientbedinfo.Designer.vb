<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class patientbedinfo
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
        Me.txtselectbedno = New System.Windows.Forms.TextBox()
        Me.lbl21txtselectbedno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtselectbedno
        '
        Me.lbl21txtselectbedno.AutoSize = True
        Me.lbl21txtselectbedno.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtselectbedno.Name = "lbl21txtselectbedno"
        Me.lbl21txtselectbedno.Text = "Select Bedno"
        '
        'txtselectbedno
        '
        Me.txtselectbedno.Location = New System.Drawing.Point(10, 25)
        Me.txtselectbedno.Name = "txtselectbedno"
        Me.txtselectbedno.Size = New System.Drawing.Size(465, 22)
        Me.txtselectbedno.TabIndex = 0
        '
        'patientbedinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(500, 75)
        Me.Controls.Add(Me.txtselectbedno)
        Me.Controls.Add(Me.lbl21txtselectbedno)
        Me.Name = "patientbedinfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "patientbedinfo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtselectbedno As System.Windows.Forms.Label
    Friend WithEvents txtselectbedno As System.Windows.Forms.TextBox
End Class
