<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stockreportshortwhoerp2025
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmbstockcolourshow = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbstockcolourshow = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.DataGridView1itemlist = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1itemlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(177, 27)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 1
        Me.lblqtydata.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(342, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 2
        '
        'lbl21cmbstockcolourshow
        '
        Me.lbl21cmbstockcolourshow.AutoSize = True
        Me.lbl21cmbstockcolourshow.Location = New System.Drawing.Point(507, 13)
        Me.lbl21cmbstockcolourshow.Name = "lbl21cmbstockcolourshow"
        Me.lbl21cmbstockcolourshow.Text = "Stockcolourshow"
        '
        'cmbstockcolourshow
        '
        Me.cmbstockcolourshow.Location = New System.Drawing.Point(507, 27)
        Me.cmbstockcolourshow.Name = "cmbstockcolourshow"
        Me.cmbstockcolourshow.Size = New System.Drawing.Size(155, 24)
        Me.cmbstockcolourshow.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(837, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 60)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblgstper)
        Me.GroupBox2.Controls.Add(Me.lblhsncode)
        Me.GroupBox2.Location = New System.Drawing.Point(177, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(6, 16)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(143, 20)
        Me.lblhsncode.TabIndex = 0
        Me.lblhsncode.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(6, 36)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(143, 20)
        Me.lblgstper.TabIndex = 1
        Me.lblgstper.Text = ""
        '
        'DataGridView1itemlist
        '
        Me.DataGridView1itemlist.AllowUserToAddRows = False
        Me.DataGridView1itemlist.ColumnCount = 6
        Me.DataGridView1itemlist.Columns(0).HeaderText = "Product Name"
        Me.DataGridView1itemlist.Columns(1).HeaderText = "Group"
        Me.DataGridView1itemlist.Columns(2).HeaderText = "Company"
        Me.DataGridView1itemlist.Columns(3).HeaderText = "Unit"
        Me.DataGridView1itemlist.Columns(4).HeaderText = "Sale Rate"
        Me.DataGridView1itemlist.Columns(5).HeaderText = "Stock"
        Me.DataGridView1itemlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemlist.Location = New System.Drawing.Point(12, 165)
        Me.DataGridView1itemlist.Name = "DataGridView1itemlist"
        Me.DataGridView1itemlist.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1itemlist.TabIndex = 8
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 6
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 357)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 9
        '
        'stockreportshortwhoerp2025
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 549)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1itemlist)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbstockcolourshow)
        Me.Controls.Add(Me.lbl21cmbstockcolourshow)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblqtydata)
        Me.Controls.Add(Me.Label5)
        Me.Name = "stockreportshortwhoerp2025"
        Me.Text = "stockreportshortwhoerp2025"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1itemlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbstockcolourshow As System.Windows.Forms.Label
End Class
