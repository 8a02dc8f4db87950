<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pateintledzerpatho
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.txttotalapy = New System.Windows.Forms.TextBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.DataGridView1testbooking = New System.Windows.Forms.DataGridView()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.txtpaiamt = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(10, 8)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "GroupBox1"
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1to.Location = New System.Drawing.Point(180, 8)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1to.TabIndex = 2
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Location = New System.Drawing.Point(350, 8)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1from.TabIndex = 3
        '
        'txttotalapy
        '
        Me.txttotalapy.Location = New System.Drawing.Point(520, 8)
        Me.txttotalapy.Name = "txttotalapy"
        Me.txttotalapy.Size = New System.Drawing.Size(160, 20)
        Me.txttotalapy.TabIndex = 4
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(690, 8)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 5
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(860, 8)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 6
        '
        'DataGridView1testbooking
        '
        Me.DataGridView1testbooking.AllowUserToAddRows = False
        Me.DataGridView1testbooking.ColumnCount = 21
        Me.DataGridView1testbooking.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testbooking.Location = New System.Drawing.Point(350, 108)
        Me.DataGridView1testbooking.Name = "DataGridView1testbooking"
        Me.DataGridView1testbooking.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testbooking.TabIndex = 7
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(10, 38)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 8
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(180, 38)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        Me.txtduesamt.TabIndex = 9
        '
        'txtpaiamt
        '
        Me.txtpaiamt.Location = New System.Drawing.Point(350, 38)
        Me.txtpaiamt.Name = "txtpaiamt"
        Me.txtpaiamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaiamt.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(520, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(690, 38)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 38)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 68)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'pateintledzerpatho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 300)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtpaiamt)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.DataGridView1testbooking)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.txttotalapy)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Name = "pateintledzerpatho"
        Me.Text = "pateintledzerpatho"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
