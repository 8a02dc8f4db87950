<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pathoparameterdetails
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
        Me.lbltestidno = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lbltestidno
        '
        Me.lbltestidno.AutoSize = True
        Me.lbltestidno.Location = New System.Drawing.Point(12, 12)
        Me.lbltestidno.Name = "lbltestidno"
        Me.lbltestidno.Size = New System.Drawing.Size(60, 13)
        Me.lbltestidno.TabIndex = 0
        Me.lbltestidno.Text = "lbltestidno"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(272, 12)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(240, 20)
        Me.TextBox12.TabIndex = 1
        '
        'pathoparameterdetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 120)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.lbltestidno)
        Me.Name = "pathoparameterdetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "pathoparameterdetails"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltestidno As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
End Class
