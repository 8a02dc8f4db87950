<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class massagealert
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
        Me.lblalertname = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblalertname
        '
        Me.lblalertname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblalertname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblalertname.ForeColor = System.Drawing.Color.Red
        Me.lblalertname.Name = "lblalertname"
        Me.lblalertname.TabIndex = 0
        Me.lblalertname.Text = ""
        Me.lblalertname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'massagealert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 150)
        Me.Controls.Add(Me.lblalertname)
        Me.KeyPreview = True
        Me.Name = "massagealert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "massagealert"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblalertname As System.Windows.Forms.Label
End Class
