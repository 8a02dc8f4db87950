<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Doctorname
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
        Me.cmbdoctortype = New System.Windows.Forms.ComboBox()
        Me.cmbtypeedit = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cmbdoctortype
        '
        Me.cmbdoctortype.Location = New System.Drawing.Point(12, 12)
        Me.cmbdoctortype.Name = "cmbdoctortype"
        Me.cmbdoctortype.Size = New System.Drawing.Size(240, 21)
        Me.cmbdoctortype.TabIndex = 0
        '
        'cmbtypeedit
        '
        Me.cmbtypeedit.Location = New System.Drawing.Point(272, 12)
        Me.cmbtypeedit.Name = "cmbtypeedit"
        Me.cmbtypeedit.Size = New System.Drawing.Size(240, 21)
        Me.cmbtypeedit.TabIndex = 1
        '
        'Doctorname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 120)
        Me.Controls.Add(Me.cmbtypeedit)
        Me.Controls.Add(Me.cmbdoctortype)
        Me.Name = "Doctorname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctorname"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbdoctortype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbtypeedit As System.Windows.Forms.ComboBox
End Class
