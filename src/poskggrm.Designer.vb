<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class poskggrm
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
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.lbl21txtrate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(12, 27)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(240, 20)
        Me.txtamount.TabIndex = 0
        '
        'lbl21txtrate
        '
        Me.lbl21txtrate.AutoSize = True
        Me.lbl21txtrate.Location = New System.Drawing.Point(272, 13)
        Me.lbl21txtrate.Name = "lbl21txtrate"
        Me.lbl21txtrate.Text = "Rate"
        '
        'txtrate
        '
        Me.txtrate.Location = New System.Drawing.Point(272, 27)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(240, 20)
        Me.txtrate.TabIndex = 1
        '
        'poskggrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 135)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.lbl21txtrate)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Name = "poskggrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "poskggrm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrate As System.Windows.Forms.Label
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
End Class
