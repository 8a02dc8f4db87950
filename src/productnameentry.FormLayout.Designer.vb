Partial Class productnameentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblboxqty = New System.Windows.Forms.Label()
        Me.lblconvtpackretail = New System.Windows.Forms.Label()
        Me.lblopeninglock = New System.Windows.Forms.Label()
        Me.lblproductutentrytype = New System.Windows.Forms.Label()
        Me.lblshowtype = New System.Windows.Forms.Label()
        Me.cmbproductname = New System.Windows.Forms.TextBox()
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatch = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatch = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
        Me.txtbatchnoedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchnoedit = New System.Windows.Forms.Label()
        Me.txtboxqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtboxqty = New System.Windows.Forms.Label()
        Me.txtcessamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcessamt = New System.Windows.Forms.Label()
        Me.txtcessper = New System.Windows.Forms.TextBox()
        Me.lbl21txtcessper = New System.Windows.Forms.Label()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.lbl21txtcompanyname = New System.Windows.Forms.Label()
        Me.txtcomposition = New System.Windows.Forms.TextBox()
        Me.lbl21txtcomposition = New System.Windows.Forms.Label()
        Me.txtcurrentqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtcurrentqty = New System.Windows.Forms.Label()
        Me.txtfullpktsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtfullpktsalerate = New System.Windows.Forms.Label()
        Me.txthsncode = New System.Windows.Forms.TextBox()
        Me.lbl21txthsncode = New System.Windows.Forms.Label()
        Me.txtloose = New System.Windows.Forms.TextBox()
        Me.lbl21txtloose = New System.Windows.Forms.Label()
        Me.txtmfg = New System.Windows.Forms.TextBox()
        Me.lbl21txtmfg = New System.Windows.Forms.Label()
        Me.txtminqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtminqty = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrp = New System.Windows.Forms.Label()
        Me.txtoldpack = New System.Windows.Forms.TextBox()
        Me.lbl21txtoldpack = New System.Windows.Forms.Label()
        Me.txtoppqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtoppqty = New System.Windows.Forms.Label()
        Me.txtpack1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack1 = New System.Windows.Forms.Label()
        Me.txtpack2loose = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack2loose = New System.Windows.Forms.Label()
        Me.txtpacking = New System.Windows.Forms.TextBox()
        Me.lbl21txtpacking = New System.Windows.Forms.Label()
        Me.txtper = New System.Windows.Forms.TextBox()
        Me.lbl21txtper = New System.Windows.Forms.Label()
        Me.txtproductnamedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductnamedit = New System.Windows.Forms.Label()
        Me.txtpur = New System.Windows.Forms.TextBox()
        Me.lbl21txtpur = New System.Windows.Forms.Label()
        Me.txtrackno = New System.Windows.Forms.TextBox()
        Me.lbl21txtrackno = New System.Windows.Forms.Label()
        Me.txtsale = New System.Windows.Forms.TextBox()
        Me.lbl21txtsale = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txtserialno = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialno = New System.Windows.Forms.Label()
        Me.txttrade = New System.Windows.Forms.TextBox()
        Me.lbl21txttrade = New System.Windows.Forms.Label()
        Me.DateTimePicker1exp = New System.Windows.Forms.MaskedTextBox()
        Me.lbl21DateTimePicker1exp = New System.Windows.Forms.Label()
        Me.cmbcopy = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcopy = New System.Windows.Forms.Label()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdays = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.cmbitemmore = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbitemmore = New System.Windows.Forms.Label()
        Me.cmbmedicinework2 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmedicinework2 = New System.Windows.Forms.Label()
        Me.cmbpurtax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpurtax = New System.Windows.Forms.Label()
        Me.cmbsaletax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsaletax = New System.Windows.Forms.Label()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbunit = New System.Windows.Forms.Label()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.lbl21cnbdose = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.chkmfgcal = New System.Windows.Forms.CheckBox()
        Me.chkpack1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.cmbmedicine = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1opening = New System.Windows.Forms.DataGridView()
        Me.DataGridView1showitem = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3composition = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1opening, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1showitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(177, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(155, 24)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Label39"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(342, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(155, 24)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "Label47"
        '
        'lblboxqty
        '
        Me.lblboxqty.Location = New System.Drawing.Point(507, 12)
        Me.lblboxqty.Name = "lblboxqty"
        Me.lblboxqty.Size = New System.Drawing.Size(155, 24)
        Me.lblboxqty.TabIndex = 3
        Me.lblboxqty.Text = "Boxqty"
        '
        'lblconvtpackretail
        '
        Me.lblconvtpackretail.Location = New System.Drawing.Point(672, 12)
        Me.lblconvtpackretail.Name = "lblconvtpackretail"
        Me.lblconvtpackretail.Size = New System.Drawing.Size(155, 24)
        Me.lblconvtpackretail.TabIndex = 4
        Me.lblconvtpackretail.Text = "Convtpackretail"
        '
        'lblopeninglock
        '
        Me.lblopeninglock.Location = New System.Drawing.Point(837, 12)
        Me.lblopeninglock.Name = "lblopeninglock"
        Me.lblopeninglock.Size = New System.Drawing.Size(155, 24)
        Me.lblopeninglock.TabIndex = 5
        Me.lblopeninglock.Text = "Openinglock"
        '
        'lblproductutentrytype
        '
        Me.lblproductutentrytype.Location = New System.Drawing.Point(12, 57)
        Me.lblproductutentrytype.Name = "lblproductutentrytype"
        Me.lblproductutentrytype.Size = New System.Drawing.Size(155, 24)
        Me.lblproductutentrytype.TabIndex = 6
        Me.lblproductutentrytype.Text = "Productutentrytype"
        '
        'lblshowtype
        '
        Me.lblshowtype.Location = New System.Drawing.Point(177, 57)
        Me.lblshowtype.Name = "lblshowtype"
        Me.lblshowtype.Size = New System.Drawing.Size(155, 24)
        Me.lblshowtype.TabIndex = 7
        Me.lblshowtype.Text = "Showtype"
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(342, 43)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(342, 57)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(507, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(672, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 24)
        Me.TextBox2.TabIndex = 10
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(837, 43)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(837, 57)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 11
        '
        'lbl21txtbatch
        '
        Me.lbl21txtbatch.AutoSize = True
        Me.lbl21txtbatch.Location = New System.Drawing.Point(12, 88)
        Me.lbl21txtbatch.Name = "lbl21txtbatch"
        Me.lbl21txtbatch.Text = "Batch"
        '
        'txtbatch
        '
        Me.txtbatch.Location = New System.Drawing.Point(12, 102)
        Me.txtbatch.Name = "txtbatch"
        Me.txtbatch.Size = New System.Drawing.Size(155, 24)
        Me.txtbatch.TabIndex = 12
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(177, 88)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(177, 102)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 13
        '
        'lbl21txtbatchnoedit
        '
        Me.lbl21txtbatchnoedit.AutoSize = True
        Me.lbl21txtbatchnoedit.Location = New System.Drawing.Point(342, 88)
        Me.lbl21txtbatchnoedit.Name = "lbl21txtbatchnoedit"
        Me.lbl21txtbatchnoedit.Text = "Batch No Edit"
        '
        'txtbatchnoedit
        '
        Me.txtbatchnoedit.Location = New System.Drawing.Point(342, 102)
        Me.txtbatchnoedit.Name = "txtbatchnoedit"
        Me.txtbatchnoedit.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchnoedit.TabIndex = 14
        '
        'lbl21txtboxqty
        '
        Me.lbl21txtboxqty.AutoSize = True
        Me.lbl21txtboxqty.Location = New System.Drawing.Point(507, 88)
        Me.lbl21txtboxqty.Name = "lbl21txtboxqty"
        Me.lbl21txtboxqty.Text = "Box Qty"
        '
        'txtboxqty
        '
        Me.txtboxqty.Location = New System.Drawing.Point(507, 102)
        Me.txtboxqty.Name = "txtboxqty"
        Me.txtboxqty.Size = New System.Drawing.Size(155, 24)
        Me.txtboxqty.TabIndex = 15
        Me.txtboxqty.Text = "1"
        '
        'lbl21txtcessamt
        '
        Me.lbl21txtcessamt.AutoSize = True
        Me.lbl21txtcessamt.Location = New System.Drawing.Point(672, 88)
        Me.lbl21txtcessamt.Name = "lbl21txtcessamt"
        Me.lbl21txtcessamt.Text = "Cess Amount"
        '
        'txtcessamt
        '
        Me.txtcessamt.Location = New System.Drawing.Point(672, 102)
        Me.txtcessamt.Name = "txtcessamt"
        Me.txtcessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcessamt.TabIndex = 16
        Me.txtcessamt.Text = "0"
        '
        'lbl21txtcessper
        '
        Me.lbl21txtcessper.AutoSize = True
        Me.lbl21txtcessper.Location = New System.Drawing.Point(837, 88)
        Me.lbl21txtcessper.Name = "lbl21txtcessper"
        Me.lbl21txtcessper.Text = "Cess %"
        '
        'txtcessper
        '
        Me.txtcessper.Location = New System.Drawing.Point(837, 102)
        Me.txtcessper.Name = "txtcessper"
        Me.txtcessper.Size = New System.Drawing.Size(155, 24)
        Me.txtcessper.TabIndex = 17
        Me.txtcessper.Text = "0"
        '
        'lbl21txtcompanyname
        '
        Me.lbl21txtcompanyname.AutoSize = True
        Me.lbl21txtcompanyname.Location = New System.Drawing.Point(12, 133)
        Me.lbl21txtcompanyname.Name = "lbl21txtcompanyname"
        Me.lbl21txtcompanyname.Text = "Company Name"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(12, 147)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.txtcompanyname.TabIndex = 18
        '
        'lbl21txtcomposition
        '
        Me.lbl21txtcomposition.AutoSize = True
        Me.lbl21txtcomposition.Location = New System.Drawing.Point(177, 133)
        Me.lbl21txtcomposition.Name = "lbl21txtcomposition"
        Me.lbl21txtcomposition.Text = "Composition"
        '
        'txtcomposition
        '
        Me.txtcomposition.Location = New System.Drawing.Point(177, 147)
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(155, 24)
        Me.txtcomposition.TabIndex = 19
        '
        'lbl21txtcurrentqty
        '
        Me.lbl21txtcurrentqty.AutoSize = True
        Me.lbl21txtcurrentqty.Location = New System.Drawing.Point(342, 133)
        Me.lbl21txtcurrentqty.Name = "lbl21txtcurrentqty"
        Me.lbl21txtcurrentqty.Text = "Current Qty"
        '
        'txtcurrentqty
        '
        Me.txtcurrentqty.Location = New System.Drawing.Point(342, 147)
        Me.txtcurrentqty.Name = "txtcurrentqty"
        Me.txtcurrentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcurrentqty.TabIndex = 20
        '
        'lbl21txtfullpktsalerate
        '
        Me.lbl21txtfullpktsalerate.AutoSize = True
        Me.lbl21txtfullpktsalerate.Location = New System.Drawing.Point(507, 133)
        Me.lbl21txtfullpktsalerate.Name = "lbl21txtfullpktsalerate"
        Me.lbl21txtfullpktsalerate.Text = "Full Pkt Sale Rate"
        '
        'txtfullpktsalerate
        '
        Me.txtfullpktsalerate.Location = New System.Drawing.Point(507, 147)
        Me.txtfullpktsalerate.Name = "txtfullpktsalerate"
        Me.txtfullpktsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtfullpktsalerate.TabIndex = 21
        '
        'lbl21txthsncode
        '
        Me.lbl21txthsncode.AutoSize = True
        Me.lbl21txthsncode.Location = New System.Drawing.Point(672, 133)
        Me.lbl21txthsncode.Name = "lbl21txthsncode"
        Me.lbl21txthsncode.Text = "HSN Code"
        '
        'txthsncode
        '
        Me.txthsncode.Location = New System.Drawing.Point(672, 147)
        Me.txthsncode.Name = "txthsncode"
        Me.txthsncode.Size = New System.Drawing.Size(155, 24)
        Me.txthsncode.TabIndex = 22
        '
        'lbl21txtloose
        '
        Me.lbl21txtloose.AutoSize = True
        Me.lbl21txtloose.Location = New System.Drawing.Point(837, 133)
        Me.lbl21txtloose.Name = "lbl21txtloose"
        Me.lbl21txtloose.Text = "Loose"
        '
        'txtloose
        '
        Me.txtloose.Location = New System.Drawing.Point(837, 147)
        Me.txtloose.Name = "txtloose"
        Me.txtloose.Size = New System.Drawing.Size(155, 24)
        Me.txtloose.TabIndex = 23
        '
        'lbl21txtmfg
        '
        Me.lbl21txtmfg.AutoSize = True
        Me.lbl21txtmfg.Location = New System.Drawing.Point(12, 178)
        Me.lbl21txtmfg.Name = "lbl21txtmfg"
        Me.lbl21txtmfg.Text = "Mfg"
        '
        'txtmfg
        '
        Me.txtmfg.Location = New System.Drawing.Point(12, 192)
        Me.txtmfg.Name = "txtmfg"
        Me.txtmfg.Size = New System.Drawing.Size(155, 24)
        Me.txtmfg.TabIndex = 24
        '
        'lbl21txtminqty
        '
        Me.lbl21txtminqty.AutoSize = True
        Me.lbl21txtminqty.Location = New System.Drawing.Point(177, 178)
        Me.lbl21txtminqty.Name = "lbl21txtminqty"
        Me.lbl21txtminqty.Text = "Min Qty"
        '
        'txtminqty
        '
        Me.txtminqty.Location = New System.Drawing.Point(177, 192)
        Me.txtminqty.Name = "txtminqty"
        Me.txtminqty.Size = New System.Drawing.Size(155, 24)
        Me.txtminqty.TabIndex = 25
        Me.txtminqty.Text = "0"
        '
        'lbl21txtmrp
        '
        Me.lbl21txtmrp.AutoSize = True
        Me.lbl21txtmrp.Location = New System.Drawing.Point(342, 178)
        Me.lbl21txtmrp.Name = "lbl21txtmrp"
        Me.lbl21txtmrp.Text = "MRP"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(342, 192)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(155, 24)
        Me.txtmrp.TabIndex = 26
        '
        'lbl21txtoldpack
        '
        Me.lbl21txtoldpack.AutoSize = True
        Me.lbl21txtoldpack.Location = New System.Drawing.Point(507, 178)
        Me.lbl21txtoldpack.Name = "lbl21txtoldpack"
        Me.lbl21txtoldpack.Text = "Old Pack"
        '
        'txtoldpack
        '
        Me.txtoldpack.Location = New System.Drawing.Point(507, 192)
        Me.txtoldpack.Name = "txtoldpack"
        Me.txtoldpack.Size = New System.Drawing.Size(155, 24)
        Me.txtoldpack.TabIndex = 27
        '
        'lbl21txtoppqty
        '
        Me.lbl21txtoppqty.AutoSize = True
        Me.lbl21txtoppqty.Location = New System.Drawing.Point(672, 178)
        Me.lbl21txtoppqty.Name = "lbl21txtoppqty"
        Me.lbl21txtoppqty.Text = "Opening Qty"
        '
        'txtoppqty
        '
        Me.txtoppqty.Location = New System.Drawing.Point(672, 192)
        Me.txtoppqty.Name = "txtoppqty"
        Me.txtoppqty.Size = New System.Drawing.Size(155, 24)
        Me.txtoppqty.TabIndex = 28
        '
        'lbl21txtpack1
        '
        Me.lbl21txtpack1.AutoSize = True
        Me.lbl21txtpack1.Location = New System.Drawing.Point(837, 178)
        Me.lbl21txtpack1.Name = "lbl21txtpack1"
        Me.lbl21txtpack1.Text = "Pack 1"
        '
        'txtpack1
        '
        Me.txtpack1.Location = New System.Drawing.Point(837, 192)
        Me.txtpack1.Name = "txtpack1"
        Me.txtpack1.Size = New System.Drawing.Size(155, 24)
        Me.txtpack1.TabIndex = 29
        Me.txtpack1.Text = "1"
        '
        'lbl21txtpack2loose
        '
        Me.lbl21txtpack2loose.AutoSize = True
        Me.lbl21txtpack2loose.Location = New System.Drawing.Point(12, 223)
        Me.lbl21txtpack2loose.Name = "lbl21txtpack2loose"
        Me.lbl21txtpack2loose.Text = "Pack 2 Loose"
        '
        'txtpack2loose
        '
        Me.txtpack2loose.Location = New System.Drawing.Point(12, 237)
        Me.txtpack2loose.Name = "txtpack2loose"
        Me.txtpack2loose.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2loose.TabIndex = 30
        '
        'lbl21txtpacking
        '
        Me.lbl21txtpacking.AutoSize = True
        Me.lbl21txtpacking.Location = New System.Drawing.Point(177, 223)
        Me.lbl21txtpacking.Name = "lbl21txtpacking"
        Me.lbl21txtpacking.Text = "Packing"
        '
        'txtpacking
        '
        Me.txtpacking.Location = New System.Drawing.Point(177, 237)
        Me.txtpacking.Name = "txtpacking"
        Me.txtpacking.Size = New System.Drawing.Size(155, 24)
        Me.txtpacking.TabIndex = 31
        '
        'lbl21txtper
        '
        Me.lbl21txtper.AutoSize = True
        Me.lbl21txtper.Location = New System.Drawing.Point(342, 223)
        Me.lbl21txtper.Name = "lbl21txtper"
        Me.lbl21txtper.Text = "%"
        '
        'txtper
        '
        Me.txtper.Location = New System.Drawing.Point(342, 237)
        Me.txtper.Name = "txtper"
        Me.txtper.Size = New System.Drawing.Size(155, 24)
        Me.txtper.TabIndex = 32
        '
        'lbl21txtproductnamedit
        '
        Me.lbl21txtproductnamedit.AutoSize = True
        Me.lbl21txtproductnamedit.Location = New System.Drawing.Point(507, 223)
        Me.lbl21txtproductnamedit.Name = "lbl21txtproductnamedit"
        Me.lbl21txtproductnamedit.Text = "Product Name"
        '
        'txtproductnamedit
        '
        Me.txtproductnamedit.Location = New System.Drawing.Point(507, 237)
        Me.txtproductnamedit.Name = "txtproductnamedit"
        Me.txtproductnamedit.Size = New System.Drawing.Size(155, 24)
        Me.txtproductnamedit.TabIndex = 33
        '
        'lbl21txtpur
        '
        Me.lbl21txtpur.AutoSize = True
        Me.lbl21txtpur.Location = New System.Drawing.Point(672, 223)
        Me.lbl21txtpur.Name = "lbl21txtpur"
        Me.lbl21txtpur.Text = "Purchase"
        '
        'txtpur
        '
        Me.txtpur.Location = New System.Drawing.Point(672, 237)
        Me.txtpur.Name = "txtpur"
        Me.txtpur.Size = New System.Drawing.Size(155, 24)
        Me.txtpur.TabIndex = 34
        '
        'lbl21txtrackno
        '
        Me.lbl21txtrackno.AutoSize = True
        Me.lbl21txtrackno.Location = New System.Drawing.Point(837, 223)
        Me.lbl21txtrackno.Name = "lbl21txtrackno"
        Me.lbl21txtrackno.Text = "Rack No"
        '
        'txtrackno
        '
        Me.txtrackno.Location = New System.Drawing.Point(837, 237)
        Me.txtrackno.Name = "txtrackno"
        Me.txtrackno.Size = New System.Drawing.Size(155, 24)
        Me.txtrackno.TabIndex = 35
        '
        'lbl21txtsale
        '
        Me.lbl21txtsale.AutoSize = True
        Me.lbl21txtsale.Location = New System.Drawing.Point(12, 268)
        Me.lbl21txtsale.Name = "lbl21txtsale"
        Me.lbl21txtsale.Text = "Sale"
        '
        'txtsale
        '
        Me.txtsale.Location = New System.Drawing.Point(12, 282)
        Me.txtsale.Name = "txtsale"
        Me.txtsale.Size = New System.Drawing.Size(155, 24)
        Me.txtsale.TabIndex = 36
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(177, 268)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(177, 282)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 37
        Me.txtsalerate.Text = "0"
        '
        'lbl21txtserialno
        '
        Me.lbl21txtserialno.AutoSize = True
        Me.lbl21txtserialno.Location = New System.Drawing.Point(342, 268)
        Me.lbl21txtserialno.Name = "lbl21txtserialno"
        Me.lbl21txtserialno.Text = "Serial No"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(342, 282)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 38
        '
        'lbl21txttrade
        '
        Me.lbl21txttrade.AutoSize = True
        Me.lbl21txttrade.Location = New System.Drawing.Point(507, 268)
        Me.lbl21txttrade.Name = "lbl21txttrade"
        Me.lbl21txttrade.Text = "Trade"
        '
        'txttrade
        '
        Me.txttrade.Location = New System.Drawing.Point(507, 282)
        Me.txttrade.Name = "txttrade"
        Me.txttrade.Size = New System.Drawing.Size(155, 24)
        Me.txttrade.TabIndex = 39
        '
        'lbl21DateTimePicker1exp
        '
        Me.lbl21DateTimePicker1exp.AutoSize = True
        Me.lbl21DateTimePicker1exp.Location = New System.Drawing.Point(672, 268)
        Me.lbl21DateTimePicker1exp.Name = "lbl21DateTimePicker1exp"
        Me.lbl21DateTimePicker1exp.Text = "Exp."
        '
        'DateTimePicker1exp
        '
        Me.DateTimePicker1exp.Location = New System.Drawing.Point(672, 282)
        Me.DateTimePicker1exp.Name = "DateTimePicker1exp"
        Me.DateTimePicker1exp.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1exp.TabIndex = 40
        '
        'lbl21cmbcopy
        '
        Me.lbl21cmbcopy.AutoSize = True
        Me.lbl21cmbcopy.Location = New System.Drawing.Point(837, 268)
        Me.lbl21cmbcopy.Name = "lbl21cmbcopy"
        Me.lbl21cmbcopy.Text = "Copy"
        '
        'cmbcopy
        '
        Me.cmbcopy.Location = New System.Drawing.Point(837, 282)
        Me.cmbcopy.Name = "cmbcopy"
        Me.cmbcopy.Size = New System.Drawing.Size(155, 24)
        Me.cmbcopy.TabIndex = 41
        '
        'lbl21cmbdays
        '
        Me.lbl21cmbdays.AutoSize = True
        Me.lbl21cmbdays.Location = New System.Drawing.Point(12, 313)
        Me.lbl21cmbdays.Name = "lbl21cmbdays"
        Me.lbl21cmbdays.Text = "Days"
        '
        'cmbdays
        '
        Me.cmbdays.Location = New System.Drawing.Point(12, 327)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(155, 24)
        Me.cmbdays.TabIndex = 42
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(177, 313)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group Name"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(177, 327)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 43
        '
        'lbl21cmbitemmore
        '
        Me.lbl21cmbitemmore.AutoSize = True
        Me.lbl21cmbitemmore.Location = New System.Drawing.Point(342, 313)
        Me.lbl21cmbitemmore.Name = "lbl21cmbitemmore"
        Me.lbl21cmbitemmore.Text = "Itemmore"
        '
        'cmbitemmore
        '
        Me.cmbitemmore.Location = New System.Drawing.Point(342, 327)
        Me.cmbitemmore.Name = "cmbitemmore"
        Me.cmbitemmore.Size = New System.Drawing.Size(155, 24)
        Me.cmbitemmore.TabIndex = 44
        '
        'lbl21cmbmedicinework2
        '
        Me.lbl21cmbmedicinework2.AutoSize = True
        Me.lbl21cmbmedicinework2.Location = New System.Drawing.Point(507, 313)
        Me.lbl21cmbmedicinework2.Name = "lbl21cmbmedicinework2"
        Me.lbl21cmbmedicinework2.Text = "Medicine"
        '
        'cmbmedicinework2
        '
        Me.cmbmedicinework2.Location = New System.Drawing.Point(507, 327)
        Me.cmbmedicinework2.Name = "cmbmedicinework2"
        Me.cmbmedicinework2.Size = New System.Drawing.Size(155, 24)
        Me.cmbmedicinework2.TabIndex = 45
        '
        'lbl21cmbpurtax
        '
        Me.lbl21cmbpurtax.AutoSize = True
        Me.lbl21cmbpurtax.Location = New System.Drawing.Point(672, 313)
        Me.lbl21cmbpurtax.Name = "lbl21cmbpurtax"
        Me.lbl21cmbpurtax.Text = "Purchase Tax"
        '
        'cmbpurtax
        '
        Me.cmbpurtax.Location = New System.Drawing.Point(672, 327)
        Me.cmbpurtax.Name = "cmbpurtax"
        Me.cmbpurtax.Size = New System.Drawing.Size(155, 24)
        Me.cmbpurtax.TabIndex = 46
        '
        'lbl21cmbsaletax
        '
        Me.lbl21cmbsaletax.AutoSize = True
        Me.lbl21cmbsaletax.Location = New System.Drawing.Point(837, 313)
        Me.lbl21cmbsaletax.Name = "lbl21cmbsaletax"
        Me.lbl21cmbsaletax.Text = "Sale Tax"
        '
        'cmbsaletax
        '
        Me.cmbsaletax.Location = New System.Drawing.Point(837, 327)
        Me.cmbsaletax.Name = "cmbsaletax"
        Me.cmbsaletax.Size = New System.Drawing.Size(155, 24)
        Me.cmbsaletax.TabIndex = 47
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(12, 358)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.Location = New System.Drawing.Point(12, 372)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(155, 24)
        Me.cmbtime.TabIndex = 48
        '
        'lbl21cmbunit
        '
        Me.lbl21cmbunit.AutoSize = True
        Me.lbl21cmbunit.Location = New System.Drawing.Point(177, 358)
        Me.lbl21cmbunit.Name = "lbl21cmbunit"
        Me.lbl21cmbunit.Text = "Unit"
        '
        'cmbunit
        '
        Me.cmbunit.Location = New System.Drawing.Point(177, 372)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(155, 24)
        Me.cmbunit.TabIndex = 49
        '
        'lbl21cnbdose
        '
        Me.lbl21cnbdose.AutoSize = True
        Me.lbl21cnbdose.Location = New System.Drawing.Point(342, 358)
        Me.lbl21cnbdose.Name = "lbl21cnbdose"
        Me.lbl21cnbdose.Text = "Dose"
        '
        'cnbdose
        '
        Me.cnbdose.Location = New System.Drawing.Point(342, 372)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(155, 24)
        Me.cnbdose.TabIndex = 50
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(507, 372)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 51
        Me.CheckBox1.Text = "Saved Items"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(672, 372)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 52
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(837, 372)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 53
        Me.CheckBox4.Text = "No Expiry"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'chkmfgcal
        '
        Me.chkmfgcal.Location = New System.Drawing.Point(12, 402)
        Me.chkmfgcal.Name = "chkmfgcal"
        Me.chkmfgcal.Size = New System.Drawing.Size(155, 24)
        Me.chkmfgcal.TabIndex = 54
        Me.chkmfgcal.Text = "Mfgcal"
        Me.chkmfgcal.UseVisualStyleBackColor = True
        '
        'chkpack1
        '
        Me.chkpack1.Location = New System.Drawing.Point(177, 402)
        Me.chkpack1.Name = "chkpack1"
        Me.chkpack1.Size = New System.Drawing.Size(155, 24)
        Me.chkpack1.TabIndex = 55
        Me.chkpack1.Text = "Pack1"
        Me.chkpack1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 402)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 402)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 402)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 402)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 59
        Me.Button7.Text = "Save"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(12, 432)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(155, 60)
        Me.cmbmedicine.TabIndex = 60
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 432)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 432)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(507, 432)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 63
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'DataGridView1opening
        '
        Me.DataGridView1opening.AllowUserToAddRows = False
        Me.DataGridView1opening.ColumnCount = 8
        Me.DataGridView1opening.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1opening.Location = New System.Drawing.Point(12, 504)
        Me.DataGridView1opening.Name = "DataGridView1opening"
        Me.DataGridView1opening.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1opening.TabIndex = 64
        '
        'DataGridView1showitem
        '
        Me.DataGridView1showitem.AllowUserToAddRows = False
        Me.DataGridView1showitem.ColumnCount = 2
        Me.DataGridView1showitem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1showitem.Location = New System.Drawing.Point(12, 696)
        Me.DataGridView1showitem.Name = "DataGridView1showitem"
        Me.DataGridView1showitem.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1showitem.TabIndex = 65
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 888)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 66
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.AllowUserToAddRows = False
        Me.DataGridView3composition.ColumnCount = 1
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 1080)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 67
        '
        'productnameentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 780)
        Me.Controls.Add(Me.DataGridView3composition)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1showitem)
        Me.Controls.Add(Me.DataGridView1opening)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkpack1)
        Me.Controls.Add(Me.chkmfgcal)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cnbdose)
        Me.Controls.Add(Me.lbl21cnbdose)
        Me.Controls.Add(Me.cmbunit)
        Me.Controls.Add(Me.lbl21cmbunit)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Controls.Add(Me.cmbsaletax)
        Me.Controls.Add(Me.lbl21cmbsaletax)
        Me.Controls.Add(Me.cmbpurtax)
        Me.Controls.Add(Me.lbl21cmbpurtax)
        Me.Controls.Add(Me.cmbmedicinework2)
        Me.Controls.Add(Me.lbl21cmbmedicinework2)
        Me.Controls.Add(Me.cmbitemmore)
        Me.Controls.Add(Me.lbl21cmbitemmore)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.lbl21cmbdays)
        Me.Controls.Add(Me.cmbcopy)
        Me.Controls.Add(Me.lbl21cmbcopy)
        Me.Controls.Add(Me.DateTimePicker1exp)
        Me.Controls.Add(Me.lbl21DateTimePicker1exp)
        Me.Controls.Add(Me.txttrade)
        Me.Controls.Add(Me.lbl21txttrade)
        Me.Controls.Add(Me.txtserialno)
        Me.Controls.Add(Me.lbl21txtserialno)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtsale)
        Me.Controls.Add(Me.lbl21txtsale)
        Me.Controls.Add(Me.txtrackno)
        Me.Controls.Add(Me.lbl21txtrackno)
        Me.Controls.Add(Me.txtpur)
        Me.Controls.Add(Me.lbl21txtpur)
        Me.Controls.Add(Me.txtproductnamedit)
        Me.Controls.Add(Me.lbl21txtproductnamedit)
        Me.Controls.Add(Me.txtper)
        Me.Controls.Add(Me.lbl21txtper)
        Me.Controls.Add(Me.txtpacking)
        Me.Controls.Add(Me.lbl21txtpacking)
        Me.Controls.Add(Me.txtpack2loose)
        Me.Controls.Add(Me.lbl21txtpack2loose)
        Me.Controls.Add(Me.txtpack1)
        Me.Controls.Add(Me.lbl21txtpack1)
        Me.Controls.Add(Me.txtoppqty)
        Me.Controls.Add(Me.lbl21txtoppqty)
        Me.Controls.Add(Me.txtoldpack)
        Me.Controls.Add(Me.lbl21txtoldpack)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lbl21txtmrp)
        Me.Controls.Add(Me.txtminqty)
        Me.Controls.Add(Me.lbl21txtminqty)
        Me.Controls.Add(Me.txtmfg)
        Me.Controls.Add(Me.lbl21txtmfg)
        Me.Controls.Add(Me.txtloose)
        Me.Controls.Add(Me.lbl21txtloose)
        Me.Controls.Add(Me.txthsncode)
        Me.Controls.Add(Me.lbl21txthsncode)
        Me.Controls.Add(Me.txtfullpktsalerate)
        Me.Controls.Add(Me.lbl21txtfullpktsalerate)
        Me.Controls.Add(Me.txtcurrentqty)
        Me.Controls.Add(Me.lbl21txtcurrentqty)
        Me.Controls.Add(Me.txtcomposition)
        Me.Controls.Add(Me.lbl21txtcomposition)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.lbl21txtcompanyname)
        Me.Controls.Add(Me.txtcessper)
        Me.Controls.Add(Me.lbl21txtcessper)
        Me.Controls.Add(Me.txtcessamt)
        Me.Controls.Add(Me.lbl21txtcessamt)
        Me.Controls.Add(Me.txtboxqty)
        Me.Controls.Add(Me.lbl21txtboxqty)
        Me.Controls.Add(Me.txtbatchnoedit)
        Me.Controls.Add(Me.lbl21txtbatchnoedit)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbatch)
        Me.Controls.Add(Me.lbl21txtbatch)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
        Me.Controls.Add(Me.lblshowtype)
        Me.Controls.Add(Me.lblproductutentrytype)
        Me.Controls.Add(Me.lblopeninglock)
        Me.Controls.Add(Me.lblconvtpackretail)
        Me.Controls.Add(Me.lblboxqty)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label3)
        Me.Name = "productnameentry"
        Me.Text = "productnameentry"
        CType(Me.DataGridView1opening, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1showitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcodeno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatch As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchnoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtboxqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcessamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcessper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcompanyname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcomposition As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcurrentqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfullpktsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txthsncode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtloose As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmfg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtminqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtoldpack As System.Windows.Forms.Label
    Friend WithEvents lbl21txtoppqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack2loose As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpacking As System.Windows.Forms.Label
    Friend WithEvents lbl21txtper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductnamedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpur As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrackno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsale As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttrade As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1exp As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcopy As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdays As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbitemmore As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicinework2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpurtax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsaletax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbunit As System.Windows.Forms.Label
    Friend WithEvents lbl21cnbdose As System.Windows.Forms.Label
End Class
