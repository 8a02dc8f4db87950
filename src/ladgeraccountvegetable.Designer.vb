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
        Me.lbl21cramt = New System.Windows.Forms.Label()
        Me.dramt = New System.Windows.Forms.TextBox()
        Me.lbl21dramt = New System.Windows.Forms.Label()
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.lbl21txtbal = New System.Windows.Forms.Label()
        Me.txtcr = New System.Windows.Forms.TextBox()
        Me.lbl21txtcr = New System.Windows.Forms.Label()
        Me.txtdr = New System.Windows.Forms.TextBox()
        Me.lbl21txtdr = New System.Windows.Forms.Label()
        Me.cmbarea = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbarea = New System.Windows.Forms.Label()
        Me.cmbgroupname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroupname = New System.Windows.Forms.Label()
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
        Me.Label8.Location = New System.Drawing.Point(12, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(177, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 24)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 27)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 2
        Me.lblsearch.Text = ""
        '
        'lbl21cramt
        '
        Me.lbl21cramt.AutoSize = True
        Me.lbl21cramt.Location = New System.Drawing.Point(507, 13)
        Me.lbl21cramt.Name = "lbl21cramt"
        Me.lbl21cramt.Text = "Cr Amount"
        '
        'cramt
        '
        Me.cramt.Location = New System.Drawing.Point(507, 27)
        Me.cramt.Name = "cramt"
        Me.cramt.Size = New System.Drawing.Size(155, 24)
        Me.cramt.TabIndex = 3
        '
        'lbl21dramt
        '
        Me.lbl21dramt.AutoSize = True
        Me.lbl21dramt.Location = New System.Drawing.Point(672, 13)
        Me.lbl21dramt.Name = "lbl21dramt"
        Me.lbl21dramt.Text = "Dr Amount"
        '
        'dramt
        '
        Me.dramt.Location = New System.Drawing.Point(672, 27)
        Me.dramt.Name = "dramt"
        Me.dramt.Size = New System.Drawing.Size(155, 24)
        Me.dramt.TabIndex = 4
        '
        'lbl21txtbal
        '
        Me.lbl21txtbal.AutoSize = True
        Me.lbl21txtbal.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtbal.Name = "lbl21txtbal"
        Me.lbl21txtbal.Text = "Balance"
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(837, 27)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 5
        '
        'lbl21txtcr
        '
        Me.lbl21txtcr.AutoSize = True
        Me.lbl21txtcr.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtcr.Name = "lbl21txtcr"
        Me.lbl21txtcr.Text = "Cr"
        '
        'txtcr
        '
        Me.txtcr.Location = New System.Drawing.Point(12, 72)
        Me.txtcr.Name = "txtcr"
        Me.txtcr.Size = New System.Drawing.Size(155, 24)
        Me.txtcr.TabIndex = 6
        '
        'lbl21txtdr
        '
        Me.lbl21txtdr.AutoSize = True
        Me.lbl21txtdr.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtdr.Name = "lbl21txtdr"
        Me.lbl21txtdr.Text = "Dr"
        '
        'txtdr
        '
        Me.txtdr.Location = New System.Drawing.Point(177, 72)
        Me.txtdr.Name = "txtdr"
        Me.txtdr.Size = New System.Drawing.Size(155, 24)
        Me.txtdr.TabIndex = 7
        '
        'lbl21cmbarea
        '
        Me.lbl21cmbarea.AutoSize = True
        Me.lbl21cmbarea.Location = New System.Drawing.Point(342, 58)
        Me.lbl21cmbarea.Name = "lbl21cmbarea"
        Me.lbl21cmbarea.Text = "Area"
        '
        'cmbarea
        '
        Me.cmbarea.Location = New System.Drawing.Point(342, 72)
        Me.cmbarea.Name = "cmbarea"
        Me.cmbarea.Size = New System.Drawing.Size(155, 24)
        Me.cmbarea.TabIndex = 8
        '
        'lbl21cmbgroupname
        '
        Me.lbl21cmbgroupname.AutoSize = True
        Me.lbl21cmbgroupname.Location = New System.Drawing.Point(507, 58)
        Me.lbl21cmbgroupname.Name = "lbl21cmbgroupname"
        Me.lbl21cmbgroupname.Text = "Account Group"
        '
        'cmbgroupname
        '
        Me.cmbgroupname.Location = New System.Drawing.Point(507, 72)
        Me.cmbgroupname.Name = "cmbgroupname"
        Me.cmbgroupname.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroupname.TabIndex = 9
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(672, 72)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(837, 72)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Hide First Column"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 102)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(177, 102)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Print"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 102)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 174)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 15
        '
        'ladgeraccountvegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 366)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbgroupname)
        Me.Controls.Add(Me.lbl21cmbgroupname)
        Me.Controls.Add(Me.cmbarea)
        Me.Controls.Add(Me.lbl21cmbarea)
        Me.Controls.Add(Me.txtdr)
        Me.Controls.Add(Me.lbl21txtdr)
        Me.Controls.Add(Me.txtcr)
        Me.Controls.Add(Me.lbl21txtcr)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.lbl21txtbal)
        Me.Controls.Add(Me.dramt)
        Me.Controls.Add(Me.lbl21dramt)
        Me.Controls.Add(Me.cramt)
        Me.Controls.Add(Me.lbl21cramt)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Name = "ladgeraccountvegetable"
        Me.Text = "ladgeraccountvegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cramt As System.Windows.Forms.Label
    Friend WithEvents lbl21dramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcr As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdr As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbarea As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroupname As System.Windows.Forms.Label

    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
