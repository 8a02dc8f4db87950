<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ladgeraccountvegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.cramt = New System.Windows.Forms.TextBox()
        Me.dramt = New System.Windows.Forms.TextBox()
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.txtcr = New System.Windows.Forms.TextBox()
        Me.txtdr = New System.Windows.Forms.TextBox()
        Me.cmbarea = New System.Windows.Forms.ComboBox()
        Me.cmbgroupname = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(177, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 24)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Label9"
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 12)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 2
        Me.lblsearch.Text = "Search"
        '
        'cramt
        '
        Me.cramt.Location = New System.Drawing.Point(507, 12)
        Me.cramt.Name = "cramt"
        Me.cramt.Size = New System.Drawing.Size(155, 24)
        Me.cramt.TabIndex = 3
        '
        'dramt
        '
        Me.dramt.Location = New System.Drawing.Point(672, 12)
        Me.dramt.Name = "dramt"
        Me.dramt.Size = New System.Drawing.Size(155, 24)
        Me.dramt.TabIndex = 4
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(837, 12)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 5
        '
        'txtcr
        '
        Me.txtcr.Location = New System.Drawing.Point(12, 42)
        Me.txtcr.Name = "txtcr"
        Me.txtcr.Size = New System.Drawing.Size(155, 24)
        Me.txtcr.TabIndex = 6
        '
        'txtdr
        '
        Me.txtdr.Location = New System.Drawing.Point(177, 42)
        Me.txtdr.Name = "txtdr"
        Me.txtdr.Size = New System.Drawing.Size(155, 24)
        Me.txtdr.TabIndex = 7
        '
        'cmbarea
        '
        Me.cmbarea.Location = New System.Drawing.Point(342, 42)
        Me.cmbarea.Name = "cmbarea"
        Me.cmbarea.Size = New System.Drawing.Size(155, 24)
        Me.cmbarea.TabIndex = 8
        '
        'cmbgroupname
        '
        Me.cmbgroupname.Location = New System.Drawing.Point(507, 42)
        Me.cmbgroupname.Name = "cmbgroupname"
        Me.cmbgroupname.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroupname.TabIndex = 9
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(672, 42)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(837, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(177, 72)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 72)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 144)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 15
        '
        'ladgeraccountvegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 336)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbgroupname)
        Me.Controls.Add(Me.cmbarea)
        Me.Controls.Add(Me.txtdr)
        Me.Controls.Add(Me.txtcr)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.dramt)
        Me.Controls.Add(Me.cramt)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Name = "ladgeraccountvegetable"
        Me.Text = "ladgeraccountvegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
