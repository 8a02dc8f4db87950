<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inventoryproductlistsaleposother
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblgroupname = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblminqty = New System.Windows.Forms.Label()
        Me.lblmrp = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblrealtimestock = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.cmbproductname = New System.Windows.Forms.TextBox()
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.lbl21txtcompanyname = New System.Windows.Forms.Label()
        Me.txthsncode = New System.Windows.Forms.TextBox()
        Me.lbl21txthsncode = New System.Windows.Forms.Label()
        Me.txtpack2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack2 = New System.Windows.Forms.Label()
        Me.txtpackqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtpackqty = New System.Windows.Forms.Label()
        Me.txtserialno = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialno = New System.Windows.Forms.Label()
        Me.cmbcolourstock = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcolourstock = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.cmbsearchtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsearchtype = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3composition = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(177, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 24)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(342, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(155, 24)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "Label65"
        Me.Label65.Visible = False
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(507, 12)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(155, 24)
        Me.lblbarcode.TabIndex = 3
        Me.lblbarcode.Text = ""
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(672, 12)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(155, 24)
        Me.lblconvpack.TabIndex = 4
        Me.lblconvpack.Text = ""
        '
        'lblgroupname
        '
        Me.lblgroupname.Location = New System.Drawing.Point(837, 12)
        Me.lblgroupname.Name = "lblgroupname"
        Me.lblgroupname.Size = New System.Drawing.Size(155, 24)
        Me.lblgroupname.TabIndex = 5
        Me.lblgroupname.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(12, 42)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 6
        Me.lblgstper.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(177, 42)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 7
        Me.lblhsncode.Text = ""
        '
        'lblminqty
        '
        Me.lblminqty.Location = New System.Drawing.Point(342, 42)
        Me.lblminqty.Name = "lblminqty"
        Me.lblminqty.Size = New System.Drawing.Size(155, 24)
        Me.lblminqty.TabIndex = 8
        Me.lblminqty.Text = ""
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(507, 42)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(155, 24)
        Me.lblmrp.TabIndex = 9
        Me.lblmrp.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(672, 42)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 10
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(837, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 11
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(12, 72)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 12
        Me.lblpurrate.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(177, 72)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 13
        Me.lblqtydata.Text = ""
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(342, 72)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(155, 24)
        Me.lblrackno.TabIndex = 14
        Me.lblrackno.Text = ""
        '
        'lblrealtimestock
        '
        Me.lblrealtimestock.Location = New System.Drawing.Point(507, 72)
        Me.lblrealtimestock.Name = "lblrealtimestock"
        Me.lblrealtimestock.Size = New System.Drawing.Size(155, 24)
        Me.lblrealtimestock.TabIndex = 15
        Me.lblrealtimestock.Text = "0"
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(672, 72)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 16
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(837, 72)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 17
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(12, 117)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 18
        Me.lblscheme.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(177, 117)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 19
        Me.lblsearch.Text = ""
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(342, 103)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(342, 117)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 20
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(507, 117)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 21
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(672, 117)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 22
        '
        'lbl21txtcompanyname
        '
        Me.lbl21txtcompanyname.AutoSize = True
        Me.lbl21txtcompanyname.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtcompanyname.Name = "lbl21txtcompanyname"
        Me.lbl21txtcompanyname.Text = "Company Name"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(837, 117)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.txtcompanyname.TabIndex = 23
        '
        'lbl21txthsncode
        '
        Me.lbl21txthsncode.AutoSize = True
        Me.lbl21txthsncode.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txthsncode.Name = "lbl21txthsncode"
        Me.lbl21txthsncode.Text = "HSN Code"
        '
        'txthsncode
        '
        Me.txthsncode.Location = New System.Drawing.Point(12, 162)
        Me.txthsncode.Name = "txthsncode"
        Me.txthsncode.Size = New System.Drawing.Size(155, 24)
        Me.txthsncode.TabIndex = 24
        '
        'lbl21txtpack2
        '
        Me.lbl21txtpack2.AutoSize = True
        Me.lbl21txtpack2.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtpack2.Name = "lbl21txtpack2"
        Me.lbl21txtpack2.Text = "Pack 2"
        '
        'txtpack2
        '
        Me.txtpack2.Location = New System.Drawing.Point(177, 162)
        Me.txtpack2.Name = "txtpack2"
        Me.txtpack2.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2.TabIndex = 25
        '
        'lbl21txtpackqty
        '
        Me.lbl21txtpackqty.AutoSize = True
        Me.lbl21txtpackqty.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtpackqty.Name = "lbl21txtpackqty"
        Me.lbl21txtpackqty.Text = "Pack Qty"
        '
        'txtpackqty
        '
        Me.txtpackqty.Location = New System.Drawing.Point(342, 162)
        Me.txtpackqty.Name = "txtpackqty"
        Me.txtpackqty.Size = New System.Drawing.Size(155, 24)
        Me.txtpackqty.TabIndex = 26
        '
        'lbl21txtserialno
        '
        Me.lbl21txtserialno.AutoSize = True
        Me.lbl21txtserialno.Location = New System.Drawing.Point(507, 148)
        Me.lbl21txtserialno.Name = "lbl21txtserialno"
        Me.lbl21txtserialno.Text = "Serial No"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(507, 162)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 27
        '
        'lbl21cmbcolourstock
        '
        Me.lbl21cmbcolourstock.AutoSize = True
        Me.lbl21cmbcolourstock.Location = New System.Drawing.Point(672, 148)
        Me.lbl21cmbcolourstock.Name = "lbl21cmbcolourstock"
        Me.lbl21cmbcolourstock.Text = "Colour Stock"
        '
        'cmbcolourstock
        '
        Me.cmbcolourstock.Location = New System.Drawing.Point(672, 162)
        Me.cmbcolourstock.Name = "cmbcolourstock"
        Me.cmbcolourstock.Size = New System.Drawing.Size(155, 24)
        Me.cmbcolourstock.TabIndex = 28
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(837, 148)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(837, 162)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 29
        '
        'lbl21cmbsearchtype
        '
        Me.lbl21cmbsearchtype.AutoSize = True
        Me.lbl21cmbsearchtype.Location = New System.Drawing.Point(12, 193)
        Me.lbl21cmbsearchtype.Name = "lbl21cmbsearchtype"
        Me.lbl21cmbsearchtype.Text = "Search Type"
        '
        'cmbsearchtype
        '
        Me.cmbsearchtype.Location = New System.Drawing.Point(12, 207)
        Me.cmbsearchtype.Name = "cmbsearchtype"
        Me.cmbsearchtype.Size = New System.Drawing.Size(155, 24)
        Me.cmbsearchtype.TabIndex = 30
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(177, 207)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "Search As You Type"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 207)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(507, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(672, 207)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(837, 207)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 279)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 36
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 471)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 37
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 663)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 38
        '
        'inventoryproductlistsaleposother
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 705)
        Me.Controls.Add(Me.DataGridView3composition)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbsearchtype)
        Me.Controls.Add(Me.lbl21cmbsearchtype)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.cmbcolourstock)
        Me.Controls.Add(Me.lbl21cmbcolourstock)
        Me.Controls.Add(Me.txtserialno)
        Me.Controls.Add(Me.lbl21txtserialno)
        Me.Controls.Add(Me.txtpackqty)
        Me.Controls.Add(Me.lbl21txtpackqty)
        Me.Controls.Add(Me.txtpack2)
        Me.Controls.Add(Me.lbl21txtpack2)
        Me.Controls.Add(Me.txthsncode)
        Me.Controls.Add(Me.lbl21txthsncode)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.lbl21txtcompanyname)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblrealtimestock)
        Me.Controls.Add(Me.lblrackno)
        Me.Controls.Add(Me.lblqtydata)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblmrp)
        Me.Controls.Add(Me.lblminqty)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblgroupname)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label8)
        Me.Name = "inventoryproductlistsaleposother"
        Me.Text = "inventoryproductlistsaleposother"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcodeno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcompanyname As System.Windows.Forms.Label
    Friend WithEvents lbl21txthsncode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpackqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcolourstock As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsearchtype As System.Windows.Forms.Label
End Class
