<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stockreportshortwho
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txttotalstockvalue = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalstockvalue = New System.Windows.Forms.Label()
        Me.cmbrate = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrate = New System.Windows.Forms.Label()
        Me.cmbrealtimestock = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrealtimestock = New System.Windows.Forms.Label()
        Me.cmbstockcolourshow = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbstockcolourshow = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1itemlist = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1itemlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = ""
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(177, 12)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(155, 24)
        Me.lblbarcode.TabIndex = 1
        Me.lblbarcode.Text = ""
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(342, 12)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(155, 24)
        Me.lblconvpack.TabIndex = 2
        Me.lblconvpack.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(507, 12)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 3
        Me.lblgstper.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(672, 12)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 4
        Me.lblhsncode.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(837, 12)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 5
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(12, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 6
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(177, 42)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 7
        Me.lblpurrate.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(342, 42)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 8
        Me.lblqtydata.Text = ""
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(507, 42)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 9
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(672, 42)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 10
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(837, 42)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 11
        Me.lblscheme.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(12, 87)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 12
        Me.lblsearch.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 87)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 13
        '
        'lbl21txttotalstockvalue
        '
        Me.lbl21txttotalstockvalue.AutoSize = True
        Me.lbl21txttotalstockvalue.Location = New System.Drawing.Point(342, 73)
        Me.lbl21txttotalstockvalue.Name = "lbl21txttotalstockvalue"
        Me.lbl21txttotalstockvalue.Text = "Total Stock Value"
        '
        'txttotalstockvalue
        '
        Me.txttotalstockvalue.Location = New System.Drawing.Point(342, 87)
        Me.txttotalstockvalue.Name = "txttotalstockvalue"
        Me.txttotalstockvalue.Size = New System.Drawing.Size(155, 24)
        Me.txttotalstockvalue.TabIndex = 14
        '
        'lbl21cmbrate
        '
        Me.lbl21cmbrate.AutoSize = True
        Me.lbl21cmbrate.Location = New System.Drawing.Point(507, 73)
        Me.lbl21cmbrate.Name = "lbl21cmbrate"
        Me.lbl21cmbrate.Text = "Rate"
        '
        'cmbrate
        '
        Me.cmbrate.Items.AddRange(New Object() {"PUR", "SALE", "MRP", "N.PUR"})
        Me.cmbrate.Location = New System.Drawing.Point(507, 87)
        Me.cmbrate.Name = "cmbrate"
        Me.cmbrate.Size = New System.Drawing.Size(155, 24)
        Me.cmbrate.TabIndex = 15
        '
        'lbl21cmbrealtimestock
        '
        Me.lbl21cmbrealtimestock.AutoSize = True
        Me.lbl21cmbrealtimestock.Location = New System.Drawing.Point(672, 73)
        Me.lbl21cmbrealtimestock.Name = "lbl21cmbrealtimestock"
        Me.lbl21cmbrealtimestock.Text = "Realtimestock"
        '
        'cmbrealtimestock
        '
        Me.cmbrealtimestock.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbrealtimestock.Location = New System.Drawing.Point(672, 87)
        Me.cmbrealtimestock.Name = "cmbrealtimestock"
        Me.cmbrealtimestock.Size = New System.Drawing.Size(155, 24)
        Me.cmbrealtimestock.TabIndex = 16
        '
        'lbl21cmbstockcolourshow
        '
        Me.lbl21cmbstockcolourshow.AutoSize = True
        Me.lbl21cmbstockcolourshow.Location = New System.Drawing.Point(837, 73)
        Me.lbl21cmbstockcolourshow.Name = "lbl21cmbstockcolourshow"
        Me.lbl21cmbstockcolourshow.Text = "Stockcolourshow"
        '
        'cmbstockcolourshow
        '
        Me.cmbstockcolourshow.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbstockcolourshow.Location = New System.Drawing.Point(837, 87)
        Me.cmbstockcolourshow.Name = "cmbstockcolourshow"
        Me.cmbstockcolourshow.Size = New System.Drawing.Size(155, 24)
        Me.cmbstockcolourshow.TabIndex = 17
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"All", "Available", "Zero"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 117)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 18
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(177, 117)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Show First Column"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(342, 117)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 20
        Me.CheckBox2.Text = "Show Picture"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 117)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Open Software Setup"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 117)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(837, 117)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 147)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "Export to Excel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(177, 147)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "Open Product Master"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(342, 147)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(507, 147)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 27
        Me.Button7.Text = "Show"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(672, 147)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 24)
        Me.Button9.TabIndex = 28
        Me.Button9.Text = "Close"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(837, 147)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 60)
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 213)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 213)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'DataGridView1itemlist
        '
        Me.DataGridView1itemlist.AllowUserToAddRows = False
        Me.DataGridView1itemlist.ColumnCount = 8
        Me.DataGridView1itemlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemlist.Location = New System.Drawing.Point(12, 285)
        Me.DataGridView1itemlist.Name = "DataGridView1itemlist"
        Me.DataGridView1itemlist.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1itemlist.TabIndex = 33
        Me.DataGridView1itemlist.Columns(0).DataPropertyName = "productname"
        Me.DataGridView1itemlist.Columns(1).DataPropertyName = "qty"
        Me.DataGridView1itemlist.Columns(2).DataPropertyName = "SaleRate"
        Me.DataGridView1itemlist.Columns(3).DataPropertyName = "unitname"
        Me.DataGridView1itemlist.Columns(4).DataPropertyName = "companyname"
        Me.DataGridView1itemlist.Columns(5).DataPropertyName = "serialno"
        Me.DataGridView1itemlist.Columns(6).DataPropertyName = "packing"
        Me.DataGridView1itemlist.Columns(7).DataPropertyName = "0"
        Me.DataGridView1itemlist.Columns(0).HeaderText = "Product Name"
        Me.DataGridView1itemlist.Columns(1).HeaderText = "Qty"
        Me.DataGridView1itemlist.Columns(2).HeaderText = "Sale Rate"
        Me.DataGridView1itemlist.Columns(3).HeaderText = "Unit"
        Me.DataGridView1itemlist.Columns(4).HeaderText = "Company"
        Me.DataGridView1itemlist.Columns(5).HeaderText = "Serial No"
        Me.DataGridView1itemlist.Columns(6).HeaderText = "Packing"
        Me.DataGridView1itemlist.Columns(7).HeaderText = "Value"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 6
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 477)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 34
        '
        'stockreportshortwho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 669)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1itemlist)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbstockcolourshow)
        Me.Controls.Add(Me.lbl21cmbstockcolourshow)
        Me.Controls.Add(Me.cmbrealtimestock)
        Me.Controls.Add(Me.lbl21cmbrealtimestock)
        Me.Controls.Add(Me.cmbrate)
        Me.Controls.Add(Me.lbl21cmbrate)
        Me.Controls.Add(Me.txttotalstockvalue)
        Me.Controls.Add(Me.lbl21txttotalstockvalue)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblqtydata)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.Label5)
        Me.Name = "stockreportshortwho"
        Me.Text = "stockreportshortwho"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1itemlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txttotalstockvalue As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrealtimestock As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbstockcolourshow As System.Windows.Forms.Label

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
