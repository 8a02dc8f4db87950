<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class operationdateentryeye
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
        Me.txtentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.btnndel = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.chkbilledit = New System.Windows.Forms.CheckBox()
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
        Me.txtentryno.Size = New System.Drawing.Size(240, 21)
        Me.txtentryno.TabIndex = 0
        '
        'btnndel
        '
        Me.btnndel.Location = New System.Drawing.Point(272, 27)
        Me.btnndel.Name = "btnndel"
        Me.btnndel.Size = New System.Drawing.Size(100, 23)
        Me.btnndel.TabIndex = 1
        Me.btnndel.Text = "btnndel"
        Me.btnndel.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(532, 27)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(100, 23)
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "btnsave"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(12, 59)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(100, 23)
        Me.btnupdate.TabIndex = 3
        Me.btnupdate.Text = "btnupdate"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'chkbilledit
        '
        Me.chkbilledit.Location = New System.Drawing.Point(272, 59)
        Me.chkbilledit.Name = "chkbilledit"
        Me.chkbilledit.Size = New System.Drawing.Size(120, 17)
        Me.chkbilledit.TabIndex = 4
        Me.chkbilledit.Text = "chkbilledit"
        Me.chkbilledit.UseVisualStyleBackColor = True
        '
        'operationdateentryeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 135)
        Me.Controls.Add(Me.chkbilledit)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnndel)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Name = "operationdateentryeye"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "operationdateentryeye"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.ComboBox
    Friend WithEvents btnndel As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents chkbilledit As System.Windows.Forms.CheckBox
End Class
