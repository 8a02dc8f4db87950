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
        Me.lbl21cmbdoctortype = New System.Windows.Forms.Label()
        Me.cmbtypeedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtypeedit = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbdoctortype
        '
        Me.lbl21cmbdoctortype.AutoSize = True
        Me.lbl21cmbdoctortype.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbdoctortype.Name = "lbl21cmbdoctortype"
        Me.lbl21cmbdoctortype.Text = "Doctor Type"
        '
        'cmbdoctortype
        '
        Me.cmbdoctortype.Location = New System.Drawing.Point(12, 27)
        Me.cmbdoctortype.Name = "cmbdoctortype"
        Me.cmbdoctortype.Size = New System.Drawing.Size(240, 21)
        Me.cmbdoctortype.TabIndex = 0
        '
        'lbl21cmbtypeedit
        '
        Me.lbl21cmbtypeedit.AutoSize = True
        Me.lbl21cmbtypeedit.Location = New System.Drawing.Point(272, 13)
        Me.lbl21cmbtypeedit.Name = "lbl21cmbtypeedit"
        Me.lbl21cmbtypeedit.Text = "Type Edit"
        '
        'cmbtypeedit
        '
        Me.cmbtypeedit.Location = New System.Drawing.Point(272, 27)
        Me.cmbtypeedit.Name = "cmbtypeedit"
        Me.cmbtypeedit.Size = New System.Drawing.Size(240, 21)
        Me.cmbtypeedit.TabIndex = 1
        '
        'Doctorname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 135)
        Me.Controls.Add(Me.cmbtypeedit)
        Me.Controls.Add(Me.lbl21cmbtypeedit)
        Me.Controls.Add(Me.cmbdoctortype)
        Me.Controls.Add(Me.lbl21cmbdoctortype)
        Me.Name = "Doctorname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctorname"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbdoctortype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtypeedit As System.Windows.Forms.Label
    Friend WithEvents cmbdoctortype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbtypeedit As System.Windows.Forms.ComboBox
End Class
