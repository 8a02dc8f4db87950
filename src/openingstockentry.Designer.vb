<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class openingstockentry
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
        Me.Button7 = New System.Windows.Forms.Button()
        Me.cmbproductname = New System.Windows.Forms.ComboBox()
        Me.txtbatch = New System.Windows.Forms.TextBox()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.txtitemcode = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(12, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(272, 12)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(240, 21)
        Me.cmbproductname.TabIndex = 1
        '
        'txtbatch
        '
        Me.txtbatch.Location = New System.Drawing.Point(532, 12)
        Me.txtbatch.Name = "txtbatch"
        Me.txtbatch.Size = New System.Drawing.Size(240, 20)
        Me.txtbatch.TabIndex = 2
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(12, 44)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(240, 20)
        Me.txtbatchbarcode.TabIndex = 3
        '
        'txtitemcode
        '
        Me.txtitemcode.Location = New System.Drawing.Point(272, 44)
        Me.txtitemcode.Name = "txtitemcode"
        Me.txtitemcode.Size = New System.Drawing.Size(240, 20)
        Me.txtitemcode.TabIndex = 4
        '
        'openingstockentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 120)
        Me.Controls.Add(Me.txtitemcode)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.txtbatch)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.Button7)
        Me.Name = "openingstockentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "openingstockentry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cmbproductname As System.Windows.Forms.ComboBox
    Friend WithEvents txtbatch As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchbarcode As System.Windows.Forms.TextBox
    Friend WithEvents txtitemcode As System.Windows.Forms.TextBox
End Class
