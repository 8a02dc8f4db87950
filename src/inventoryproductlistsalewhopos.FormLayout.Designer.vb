Partial Class inventoryproductlistsalewhopos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblminqty = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblrealtimestock = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.cmbproductname = New System.Windows.Forms.TextBox()
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
        Me.txtcessamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcessamt = New System.Windows.Forms.Label()
        Me.txtcessper = New System.Windows.Forms.TextBox()
        Me.lbl21txtcessper = New System.Windows.Forms.Label()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.lbl21txtcompanyname = New System.Windows.Forms.Label()
        Me.txtcomposition = New System.Windows.Forms.TextBox()
        Me.lbl21txtcomposition = New System.Windows.Forms.Label()
        Me.txthsncode = New System.Windows.Forms.TextBox()
        Me.lbl21txthsncode = New System.Windows.Forms.Label()
        Me.txtmfg = New System.Windows.Forms.TextBox()
        Me.lbl21txtmfg = New System.Windows.Forms.Label()
        Me.txtminqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtminqty = New System.Windows.Forms.Label()
        Me.txtpack1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack1 = New System.Windows.Forms.Label()
        Me.txtpack2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack2 = New System.Windows.Forms.Label()
        Me.txtpackqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtpackqty = New System.Windows.Forms.Label()
        Me.txtrackno = New System.Windows.Forms.TextBox()
        Me.lbl21txtrackno = New System.Windows.Forms.Label()
        Me.txtserialno = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialno = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.cmbpurtax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpurtax = New System.Windows.Forms.Label()
        Me.cmbsaletax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsaletax = New System.Windows.Forms.Label()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbunit = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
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
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(177, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(342, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 24)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = ""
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
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(837, 12)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 5
        Me.lblgstper.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(12, 42)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 6
        Me.lblhsncode.Text = ""
        '
        'lblminqty
        '
        Me.lblminqty.Location = New System.Drawing.Point(177, 42)
        Me.lblminqty.Name = "lblminqty"
        Me.lblminqty.Size = New System.Drawing.Size(155, 24)
        Me.lblminqty.TabIndex = 7
        Me.lblminqty.Text = "0"
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(342, 42)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 8
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(507, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 9
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(672, 42)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 10
        Me.lblpurrate.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(837, 42)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 11
        Me.lblqtydata.Text = "Qtydata"
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(12, 87)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(155, 24)
        Me.lblrackno.TabIndex = 12
        Me.lblrackno.Text = ""
        '
        'lblrealtimestock
        '
        Me.lblrealtimestock.Location = New System.Drawing.Point(177, 87)
        Me.lblrealtimestock.Name = "lblrealtimestock"
        Me.lblrealtimestock.Size = New System.Drawing.Size(155, 24)
        Me.lblrealtimestock.TabIndex = 13
        Me.lblrealtimestock.Text = "0"
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(342, 87)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 14
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(507, 87)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 15
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(672, 87)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 16
        Me.lblscheme.Text = ""
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(837, 73)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(837, 87)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 17
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 132)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 18
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(177, 118)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(177, 132)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 19
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(342, 118)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(342, 132)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 20
        '
        'lbl21txtcessamt
        '
        Me.lbl21txtcessamt.AutoSize = True
        Me.lbl21txtcessamt.Location = New System.Drawing.Point(507, 118)
        Me.lbl21txtcessamt.Name = "lbl21txtcessamt"
        Me.lbl21txtcessamt.Text = "Cess Amount"
        '
        'txtcessamt
        '
        Me.txtcessamt.Location = New System.Drawing.Point(507, 132)
        Me.txtcessamt.Name = "txtcessamt"
        Me.txtcessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcessamt.TabIndex = 21
        '
        'lbl21txtcessper
        '
        Me.lbl21txtcessper.AutoSize = True
        Me.lbl21txtcessper.Location = New System.Drawing.Point(672, 118)
        Me.lbl21txtcessper.Name = "lbl21txtcessper"
        Me.lbl21txtcessper.Text = "Cess %"
        '
        'txtcessper
        '
        Me.txtcessper.Location = New System.Drawing.Point(672, 132)
        Me.txtcessper.Name = "txtcessper"
        Me.txtcessper.Size = New System.Drawing.Size(155, 24)
        Me.txtcessper.TabIndex = 22
        '
        'lbl21txtcompanyname
        '
        Me.lbl21txtcompanyname.AutoSize = True
        Me.lbl21txtcompanyname.Location = New System.Drawing.Point(837, 118)
        Me.lbl21txtcompanyname.Name = "lbl21txtcompanyname"
        Me.lbl21txtcompanyname.Text = "Company Name"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(837, 132)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.txtcompanyname.TabIndex = 23
        '
        'lbl21txtcomposition
        '
        Me.lbl21txtcomposition.AutoSize = True
        Me.lbl21txtcomposition.Location = New System.Drawing.Point(12, 163)
        Me.lbl21txtcomposition.Name = "lbl21txtcomposition"
        Me.lbl21txtcomposition.Text = "Composition"
        '
        'txtcomposition
        '
        Me.txtcomposition.Location = New System.Drawing.Point(12, 177)
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(155, 24)
        Me.txtcomposition.TabIndex = 24
        '
        'lbl21txthsncode
        '
        Me.lbl21txthsncode.AutoSize = True
        Me.lbl21txthsncode.Location = New System.Drawing.Point(177, 163)
        Me.lbl21txthsncode.Name = "lbl21txthsncode"
        Me.lbl21txthsncode.Text = "HSN Code"
        '
        'txthsncode
        '
        Me.txthsncode.Location = New System.Drawing.Point(177, 177)
        Me.txthsncode.Name = "txthsncode"
        Me.txthsncode.Size = New System.Drawing.Size(155, 24)
        Me.txthsncode.TabIndex = 25
        '
        'lbl21txtmfg
        '
        Me.lbl21txtmfg.AutoSize = True
        Me.lbl21txtmfg.Location = New System.Drawing.Point(342, 163)
        Me.lbl21txtmfg.Name = "lbl21txtmfg"
        Me.lbl21txtmfg.Text = "Mfg"
        '
        'txtmfg
        '
        Me.txtmfg.Location = New System.Drawing.Point(342, 177)
        Me.txtmfg.Name = "txtmfg"
        Me.txtmfg.Size = New System.Drawing.Size(155, 24)
        Me.txtmfg.TabIndex = 26
        '
        'lbl21txtminqty
        '
        Me.lbl21txtminqty.AutoSize = True
        Me.lbl21txtminqty.Location = New System.Drawing.Point(507, 163)
        Me.lbl21txtminqty.Name = "lbl21txtminqty"
        Me.lbl21txtminqty.Text = "Min Qty"
        '
        'txtminqty
        '
        Me.txtminqty.Location = New System.Drawing.Point(507, 177)
        Me.txtminqty.Name = "txtminqty"
        Me.txtminqty.Size = New System.Drawing.Size(155, 24)
        Me.txtminqty.TabIndex = 27
        '
        'lbl21txtpack1
        '
        Me.lbl21txtpack1.AutoSize = True
        Me.lbl21txtpack1.Location = New System.Drawing.Point(672, 163)
        Me.lbl21txtpack1.Name = "lbl21txtpack1"
        Me.lbl21txtpack1.Text = "Pack 1"
        '
        'txtpack1
        '
        Me.txtpack1.Location = New System.Drawing.Point(672, 177)
        Me.txtpack1.Name = "txtpack1"
        Me.txtpack1.Size = New System.Drawing.Size(155, 24)
        Me.txtpack1.TabIndex = 28
        '
        'lbl21txtpack2
        '
        Me.lbl21txtpack2.AutoSize = True
        Me.lbl21txtpack2.Location = New System.Drawing.Point(837, 163)
        Me.lbl21txtpack2.Name = "lbl21txtpack2"
        Me.lbl21txtpack2.Text = "Pack 2"
        '
        'txtpack2
        '
        Me.txtpack2.Location = New System.Drawing.Point(837, 177)
        Me.txtpack2.Name = "txtpack2"
        Me.txtpack2.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2.TabIndex = 29
        '
        'lbl21txtpackqty
        '
        Me.lbl21txtpackqty.AutoSize = True
        Me.lbl21txtpackqty.Location = New System.Drawing.Point(12, 208)
        Me.lbl21txtpackqty.Name = "lbl21txtpackqty"
        Me.lbl21txtpackqty.Text = "Pack Qty"
        '
        'txtpackqty
        '
        Me.txtpackqty.Location = New System.Drawing.Point(12, 222)
        Me.txtpackqty.Name = "txtpackqty"
        Me.txtpackqty.Size = New System.Drawing.Size(155, 24)
        Me.txtpackqty.TabIndex = 30
        '
        'lbl21txtrackno
        '
        Me.lbl21txtrackno.AutoSize = True
        Me.lbl21txtrackno.Location = New System.Drawing.Point(177, 208)
        Me.lbl21txtrackno.Name = "lbl21txtrackno"
        Me.lbl21txtrackno.Text = "Rack No"
        '
        'txtrackno
        '
        Me.txtrackno.Location = New System.Drawing.Point(177, 222)
        Me.txtrackno.Name = "txtrackno"
        Me.txtrackno.Size = New System.Drawing.Size(155, 24)
        Me.txtrackno.TabIndex = 31
        '
        'lbl21txtserialno
        '
        Me.lbl21txtserialno.AutoSize = True
        Me.lbl21txtserialno.Location = New System.Drawing.Point(342, 208)
        Me.lbl21txtserialno.Name = "lbl21txtserialno"
        Me.lbl21txtserialno.Text = "Serial No"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(342, 222)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 32
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(507, 208)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(507, 222)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 33
        '
        'lbl21cmbpurtax
        '
        Me.lbl21cmbpurtax.AutoSize = True
        Me.lbl21cmbpurtax.Location = New System.Drawing.Point(672, 208)
        Me.lbl21cmbpurtax.Name = "lbl21cmbpurtax"
        Me.lbl21cmbpurtax.Text = "Purchase Tax"
        '
        'cmbpurtax
        '
        Me.cmbpurtax.Location = New System.Drawing.Point(672, 222)
        Me.cmbpurtax.Name = "cmbpurtax"
        Me.cmbpurtax.Size = New System.Drawing.Size(155, 24)
        Me.cmbpurtax.TabIndex = 34
        '
        'lbl21cmbsaletax
        '
        Me.lbl21cmbsaletax.AutoSize = True
        Me.lbl21cmbsaletax.Location = New System.Drawing.Point(837, 208)
        Me.lbl21cmbsaletax.Name = "lbl21cmbsaletax"
        Me.lbl21cmbsaletax.Text = "Sale Tax"
        '
        'cmbsaletax
        '
        Me.cmbsaletax.Location = New System.Drawing.Point(837, 222)
        Me.cmbsaletax.Name = "cmbsaletax"
        Me.cmbsaletax.Size = New System.Drawing.Size(155, 24)
        Me.cmbsaletax.TabIndex = 35
        '
        'lbl21cmbunit
        '
        Me.lbl21cmbunit.AutoSize = True
        Me.lbl21cmbunit.Location = New System.Drawing.Point(12, 253)
        Me.lbl21cmbunit.Name = "lbl21cmbunit"
        Me.lbl21cmbunit.Text = "Unit"
        '
        'cmbunit
        '
        Me.cmbunit.Location = New System.Drawing.Point(12, 267)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(155, 24)
        Me.cmbunit.TabIndex = 36
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(177, 267)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 37
        Me.CheckBox3.Text = "Barcode Entry"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 267)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 267)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 39
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(672, 267)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "Open Purchase Entry"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(837, 267)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "Open Quick Sale Order"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 297)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 297)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 369)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 45
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 561)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 46
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 753)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 47
        '
        'inventoryproductlistsalewhopos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 735)
        Me.Controls.Add(Me.DataGridView3composition)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.cmbunit)
        Me.Controls.Add(Me.lbl21cmbunit)
        Me.Controls.Add(Me.cmbsaletax)
        Me.Controls.Add(Me.lbl21cmbsaletax)
        Me.Controls.Add(Me.cmbpurtax)
        Me.Controls.Add(Me.lbl21cmbpurtax)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.txtserialno)
        Me.Controls.Add(Me.lbl21txtserialno)
        Me.Controls.Add(Me.txtrackno)
        Me.Controls.Add(Me.lbl21txtrackno)
        Me.Controls.Add(Me.txtpackqty)
        Me.Controls.Add(Me.lbl21txtpackqty)
        Me.Controls.Add(Me.txtpack2)
        Me.Controls.Add(Me.lbl21txtpack2)
        Me.Controls.Add(Me.txtpack1)
        Me.Controls.Add(Me.lbl21txtpack1)
        Me.Controls.Add(Me.txtminqty)
        Me.Controls.Add(Me.lbl21txtminqty)
        Me.Controls.Add(Me.txtmfg)
        Me.Controls.Add(Me.lbl21txtmfg)
        Me.Controls.Add(Me.txthsncode)
        Me.Controls.Add(Me.lbl21txthsncode)
        Me.Controls.Add(Me.txtcomposition)
        Me.Controls.Add(Me.lbl21txtcomposition)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.lbl21txtcompanyname)
        Me.Controls.Add(Me.txtcessper)
        Me.Controls.Add(Me.lbl21txtcessper)
        Me.Controls.Add(Me.txtcessamt)
        Me.Controls.Add(Me.lbl21txtcessamt)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblrealtimestock)
        Me.Controls.Add(Me.lblrackno)
        Me.Controls.Add(Me.lblqtydata)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblminqty)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Name = "inventoryproductlistsalewhopos"
        Me.Text = "inventoryproductlistsalewhopos"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcodeno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcessamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcessper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcompanyname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcomposition As System.Windows.Forms.Label
    Friend WithEvents lbl21txthsncode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmfg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtminqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpackqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrackno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpurtax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsaletax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbunit As System.Windows.Forms.Label
End Class
