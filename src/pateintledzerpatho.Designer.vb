<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pateintledzerpatho
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbotherpaytype = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1to = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.txttotalapy = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalapy = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.DataGridView1testbooking = New System.Windows.Forms.DataGridView()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtduesamt = New System.Windows.Forms.Label()
        Me.txtpaiamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaiamt = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbotherpaytype
        '
        Me.lbl21cmbotherpaytype.AutoSize = True
        Me.lbl21cmbotherpaytype.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbotherpaytype.Name = "lbl21cmbotherpaytype"
        Me.lbl21cmbotherpaytype.Text = "Other Pay Type"
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(10, 23)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Bookings"
        '
        'lbl21DateTimePicker1to
        '
        Me.lbl21DateTimePicker1to.AutoSize = True
        Me.lbl21DateTimePicker1to.Location = New System.Drawing.Point(180, 9)
        Me.lbl21DateTimePicker1to.Name = "lbl21DateTimePicker1to"
        Me.lbl21DateTimePicker1to.Text = "To"
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1to.Location = New System.Drawing.Point(180, 23)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1to.TabIndex = 2
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(350, 9)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "From"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Location = New System.Drawing.Point(350, 23)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1from.TabIndex = 3
        '
        'lbl21txttotalapy
        '
        Me.lbl21txttotalapy.AutoSize = True
        Me.lbl21txttotalapy.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txttotalapy.Name = "lbl21txttotalapy"
        Me.lbl21txttotalapy.Text = "Totalapy"
        '
        'txttotalapy
        '
        Me.txttotalapy.Location = New System.Drawing.Point(520, 23)
        Me.txttotalapy.Name = "txttotalapy"
        Me.txttotalapy.Size = New System.Drawing.Size(160, 20)
        Me.txttotalapy.TabIndex = 4
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(690, 23)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 5
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(860, 23)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 6
        '
        'DataGridView1testbooking
        '
        Me.DataGridView1testbooking.AllowUserToAddRows = False
        Me.DataGridView1testbooking.ColumnCount = 21
        Me.DataGridView1testbooking.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testbooking.Location = New System.Drawing.Point(350, 138)
        Me.DataGridView1testbooking.Name = "DataGridView1testbooking"
        Me.DataGridView1testbooking.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testbooking.TabIndex = 7
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(10, 68)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 8
        '
        'lbl21txtduesamt
        '
        Me.lbl21txtduesamt.AutoSize = True
        Me.lbl21txtduesamt.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtduesamt.Name = "lbl21txtduesamt"
        Me.lbl21txtduesamt.Text = "Duesamt"
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(180, 68)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        Me.txtduesamt.TabIndex = 9
        '
        'lbl21txtpaiamt
        '
        Me.lbl21txtpaiamt.AutoSize = True
        Me.lbl21txtpaiamt.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtpaiamt.Name = "lbl21txtpaiamt"
        Me.lbl21txtpaiamt.Text = "Paiamt"
        '
        'txtpaiamt
        '
        Me.txtpaiamt.Location = New System.Drawing.Point(350, 68)
        Me.txtpaiamt.Name = "txtpaiamt"
        Me.txtpaiamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaiamt.TabIndex = 10
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(520, 54)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Bank Name"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(520, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(690, 68)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Show Bookings"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Export to Excel"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 98)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Show Bookings"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'pateintledzerpatho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 330)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.txtpaiamt)
        Me.Controls.Add(Me.lbl21txtpaiamt)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.lbl21txtduesamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.DataGridView1testbooking)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.txttotalapy)
        Me.Controls.Add(Me.lbl21txttotalapy)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.lbl21DateTimePicker1to)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Controls.Add(Me.lbl21cmbotherpaytype)
        Me.Name = "pateintledzerpatho"
        Me.Text = "pateintledzerpatho"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbotherpaytype As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1to As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalapy As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtduesamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaiamt As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label

    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
