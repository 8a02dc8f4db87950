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
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.txtbatch = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatch = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
        Me.txtitemcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtitemcode = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(12, 27)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Button7"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(272, 13)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(272, 27)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(240, 21)
        Me.cmbproductname.TabIndex = 1
        '
        'lbl21txtbatch
        '
        Me.lbl21txtbatch.AutoSize = True
        Me.lbl21txtbatch.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtbatch.Name = "lbl21txtbatch"
        Me.lbl21txtbatch.Text = "Batch"
        '
        'txtbatch
        '
        Me.txtbatch.Location = New System.Drawing.Point(532, 27)
        Me.txtbatch.Name = "txtbatch"
        Me.txtbatch.Size = New System.Drawing.Size(240, 20)
        Me.txtbatch.TabIndex = 2
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(12, 60)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(12, 74)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(240, 20)
        Me.txtbatchbarcode.TabIndex = 3
        '
        'lbl21txtitemcode
        '
        Me.lbl21txtitemcode.AutoSize = True
        Me.lbl21txtitemcode.Location = New System.Drawing.Point(272, 60)
        Me.lbl21txtitemcode.Name = "lbl21txtitemcode"
        Me.lbl21txtitemcode.Text = "Item Code"
        '
        'txtitemcode
        '
        Me.txtitemcode.Location = New System.Drawing.Point(272, 74)
        Me.txtitemcode.Name = "txtitemcode"
        Me.txtitemcode.Size = New System.Drawing.Size(240, 20)
        Me.txtitemcode.TabIndex = 4
        '
        'openingstockentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 150)
        Me.Controls.Add(Me.txtitemcode)
        Me.Controls.Add(Me.lbl21txtitemcode)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbatch)
        Me.Controls.Add(Me.lbl21txtbatch)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
        Me.Controls.Add(Me.Button7)
        Me.Name = "openingstockentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "openingstockentry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatch As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtitemcode As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cmbproductname As System.Windows.Forms.ComboBox
    Friend WithEvents txtbatch As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchbarcode As System.Windows.Forms.TextBox
    Friend WithEvents txtitemcode As System.Windows.Forms.TextBox
End Class
