Partial Class inventoryproductlistsalewhoestnouse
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
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.cmbproductname = New System.Windows.Forms.TextBox()
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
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
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(177, 42)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 7
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(342, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 8
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(507, 42)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 9
        Me.lblpurrate.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(672, 42)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 10
        Me.lblqtydata.Text = ""
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(837, 42)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 11
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(12, 87)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 12
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(177, 87)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 13
        Me.lblscheme.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 87)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 14
        Me.lblsearch.Text = ""
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(507, 73)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(507, 87)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 15
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(672, 87)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 16
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(837, 73)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(837, 87)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 17
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(12, 118)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(12, 132)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 18
        '
        'lbl21txtcompanyname
        '
        Me.lbl21txtcompanyname.AutoSize = True
        Me.lbl21txtcompanyname.Location = New System.Drawing.Point(177, 118)
        Me.lbl21txtcompanyname.Name = "lbl21txtcompanyname"
        Me.lbl21txtcompanyname.Text = "Company Name"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(177, 132)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.txtcompanyname.TabIndex = 19
        '
        'lbl21txtcomposition
        '
        Me.lbl21txtcomposition.AutoSize = True
        Me.lbl21txtcomposition.Location = New System.Drawing.Point(342, 118)
        Me.lbl21txtcomposition.Name = "lbl21txtcomposition"
        Me.lbl21txtcomposition.Text = "Composition Name"
        '
        'txtcomposition
        '
        Me.txtcomposition.Location = New System.Drawing.Point(342, 132)
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(155, 24)
        Me.txtcomposition.TabIndex = 20
        '
        'lbl21txthsncode
        '
        Me.lbl21txthsncode.AutoSize = True
        Me.lbl21txthsncode.Location = New System.Drawing.Point(507, 118)
        Me.lbl21txthsncode.Name = "lbl21txthsncode"
        Me.lbl21txthsncode.Text = "HSN Code"
        '
        'txthsncode
        '
        Me.txthsncode.Location = New System.Drawing.Point(507, 132)
        Me.txthsncode.Name = "txthsncode"
        Me.txthsncode.Size = New System.Drawing.Size(155, 24)
        Me.txthsncode.TabIndex = 21
        '
        'lbl21txtmfg
        '
        Me.lbl21txtmfg.AutoSize = True
        Me.lbl21txtmfg.Location = New System.Drawing.Point(672, 118)
        Me.lbl21txtmfg.Name = "lbl21txtmfg"
        Me.lbl21txtmfg.Text = "Mfg"
        '
        'txtmfg
        '
        Me.txtmfg.Location = New System.Drawing.Point(672, 132)
        Me.txtmfg.Name = "txtmfg"
        Me.txtmfg.Size = New System.Drawing.Size(155, 24)
        Me.txtmfg.TabIndex = 22
        '
        'lbl21txtminqty
        '
        Me.lbl21txtminqty.AutoSize = True
        Me.lbl21txtminqty.Location = New System.Drawing.Point(837, 118)
        Me.lbl21txtminqty.Name = "lbl21txtminqty"
        Me.lbl21txtminqty.Text = "Min Qty"
        '
        'txtminqty
        '
        Me.txtminqty.Location = New System.Drawing.Point(837, 132)
        Me.txtminqty.Name = "txtminqty"
        Me.txtminqty.Size = New System.Drawing.Size(155, 24)
        Me.txtminqty.TabIndex = 23
        '
        'lbl21txtpack1
        '
        Me.lbl21txtpack1.AutoSize = True
        Me.lbl21txtpack1.Location = New System.Drawing.Point(12, 163)
        Me.lbl21txtpack1.Name = "lbl21txtpack1"
        Me.lbl21txtpack1.Text = "Pack 1"
        '
        'txtpack1
        '
        Me.txtpack1.Location = New System.Drawing.Point(12, 177)
        Me.txtpack1.Name = "txtpack1"
        Me.txtpack1.Size = New System.Drawing.Size(155, 24)
        Me.txtpack1.TabIndex = 24
        '
        'lbl21txtpack2
        '
        Me.lbl21txtpack2.AutoSize = True
        Me.lbl21txtpack2.Location = New System.Drawing.Point(177, 163)
        Me.lbl21txtpack2.Name = "lbl21txtpack2"
        Me.lbl21txtpack2.Text = "Pack 2"
        '
        'txtpack2
        '
        Me.txtpack2.Location = New System.Drawing.Point(177, 177)
        Me.txtpack2.Name = "txtpack2"
        Me.txtpack2.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2.TabIndex = 25
        '
        'lbl21txtpackqty
        '
        Me.lbl21txtpackqty.AutoSize = True
        Me.lbl21txtpackqty.Location = New System.Drawing.Point(342, 163)
        Me.lbl21txtpackqty.Name = "lbl21txtpackqty"
        Me.lbl21txtpackqty.Text = "Pack Qty"
        '
        'txtpackqty
        '
        Me.txtpackqty.Location = New System.Drawing.Point(342, 177)
        Me.txtpackqty.Name = "txtpackqty"
        Me.txtpackqty.Size = New System.Drawing.Size(155, 24)
        Me.txtpackqty.TabIndex = 26
        '
        'lbl21txtserialno
        '
        Me.lbl21txtserialno.AutoSize = True
        Me.lbl21txtserialno.Location = New System.Drawing.Point(507, 163)
        Me.lbl21txtserialno.Name = "lbl21txtserialno"
        Me.lbl21txtserialno.Text = "Serial No"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(507, 177)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 27
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(672, 163)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group Name"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(672, 177)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 28
        '
        'lbl21cmbpurtax
        '
        Me.lbl21cmbpurtax.AutoSize = True
        Me.lbl21cmbpurtax.Location = New System.Drawing.Point(837, 163)
        Me.lbl21cmbpurtax.Name = "lbl21cmbpurtax"
        Me.lbl21cmbpurtax.Text = "Purchase Tax"
        '
        'cmbpurtax
        '
        Me.cmbpurtax.Location = New System.Drawing.Point(837, 177)
        Me.cmbpurtax.Name = "cmbpurtax"
        Me.cmbpurtax.Size = New System.Drawing.Size(155, 24)
        Me.cmbpurtax.TabIndex = 29
        '
        'lbl21cmbsaletax
        '
        Me.lbl21cmbsaletax.AutoSize = True
        Me.lbl21cmbsaletax.Location = New System.Drawing.Point(12, 208)
        Me.lbl21cmbsaletax.Name = "lbl21cmbsaletax"
        Me.lbl21cmbsaletax.Text = "Sale Tax"
        '
        'cmbsaletax
        '
        Me.cmbsaletax.Location = New System.Drawing.Point(12, 222)
        Me.cmbsaletax.Name = "cmbsaletax"
        Me.cmbsaletax.Size = New System.Drawing.Size(155, 24)
        Me.cmbsaletax.TabIndex = 30
        '
        'lbl21cmbunit
        '
        Me.lbl21cmbunit.AutoSize = True
        Me.lbl21cmbunit.Location = New System.Drawing.Point(177, 208)
        Me.lbl21cmbunit.Name = "lbl21cmbunit"
        Me.lbl21cmbunit.Text = "Unit"
        '
        'cmbunit
        '
        Me.cmbunit.Location = New System.Drawing.Point(177, 222)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(155, 24)
        Me.cmbunit.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 222)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(672, 222)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 34
        Me.Button4.Text = "Open Purchase Entry"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(837, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(177, 288)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 360)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 38
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 552)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 39
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 744)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 40
        '
        'inventoryproductlistsalewhoestnouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 720)
        Me.Controls.Add(Me.DataGridView3composition)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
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
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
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
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Name = "inventoryproductlistsalewhoestnouse"
        Me.Text = "inventoryproductlistsalewhoestnouse"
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
    Friend WithEvents lbl21txtcomposition As System.Windows.Forms.Label
    Friend WithEvents lbl21txthsncode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmfg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtminqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpackqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpurtax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsaletax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbunit As System.Windows.Forms.Label
End Class
