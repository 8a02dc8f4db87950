<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class advicemedicine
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
        Me.cmbmedicine = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(12, 27)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(240, 21)
        Me.cmbmedicine.TabIndex = 0
        '
        'advicemedicine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 135)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Name = "advicemedicine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "advicemedicine"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
End Class
