Partial Class inventoryproductlistpur
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtcessamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcessamt = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 27)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 24)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Visible = False
        '
        'lbl21txtcessamt
        '
        Me.lbl21txtcessamt.AutoSize = True
        Me.lbl21txtcessamt.Location = New System.Drawing.Point(177, 13)
        Me.lbl21txtcessamt.Name = "lbl21txtcessamt"
        Me.lbl21txtcessamt.Text = "Cess Amount"
        '
        'txtcessamt
        '
        Me.txtcessamt.Location = New System.Drawing.Point(177, 27)
        Me.txtcessamt.Name = "txtcessamt"
        Me.txtcessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcessamt.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 63)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 2
        '
        'inventoryproductlistpur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 255)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtcessamt)
        Me.Controls.Add(Me.lbl21txtcessamt)
        Me.Controls.Add(Me.TextBox2)
        Me.Name = "inventoryproductlistpur"
        Me.Text = "inventoryproductlistpur"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtcessamt As System.Windows.Forms.Label
End Class
