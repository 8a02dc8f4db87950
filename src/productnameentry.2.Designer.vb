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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.txtbatch = New System.Windows.Forms.TextBox()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.txtbatchnoedit = New System.Windows.Forms.TextBox()
        Me.txtboxqty = New System.Windows.Forms.TextBox()
        Me.txtcessamt = New System.Windows.Forms.TextBox()
        Me.txtcessper = New System.Windows.Forms.TextBox()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.txtcomposition = New System.Windows.Forms.TextBox()
        Me.txtcurrentqty = New System.Windows.Forms.TextBox()
        Me.txtfullpktsalerate = New System.Windows.Forms.TextBox()
        Me.txthsncode = New System.Windows.Forms.TextBox()
        Me.txtloose = New System.Windows.Forms.TextBox()
        Me.txtmfg = New System.Windows.Forms.TextBox()
        Me.txtminqty = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtoldpack = New System.Windows.Forms.TextBox()
        Me.txtoppqty = New System.Windows.Forms.TextBox()
        Me.txtpack1 = New System.Windows.Forms.TextBox()
        Me.txtpack2loose = New System.Windows.Forms.TextBox()
        Me.txtpacking = New System.Windows.Forms.TextBox()
        Me.txtper = New System.Windows.Forms.TextBox()
        Me.txtproductnamedit = New System.Windows.Forms.TextBox()
        Me.txtpur = New System.Windows.Forms.TextBox()
        Me.txtrackno = New System.Windows.Forms.TextBox()
        Me.txtsale = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txtserialno = New System.Windows.Forms.TextBox()
        Me.txttrade = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1exp = New System.Windows.Forms.MaskedTextBox()
        Me.cmbcopy = New System.Windows.Forms.ComboBox()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.cmbitemmore = New System.Windows.Forms.ComboBox()
        Me.cmbmedicinework2 = New System.Windows.Forms.ComboBox()
        Me.cmbpurtax = New System.Windows.Forms.ComboBox()
        Me.cmbsaletax = New System.Windows.Forms.ComboBox()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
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
        Me.lblproductutentrytype.Location = New System.Drawing.Point(12, 42)
        Me.lblproductutentrytype.Name = "lblproductutentrytype"
        Me.lblproductutentrytype.Size = New System.Drawing.Size(155, 24)
        Me.lblproductutentrytype.TabIndex = 6
        Me.lblproductutentrytype.Text = "Productutentrytype"
        '
        'lblshowtype
        '
        Me.lblshowtype.Location = New System.Drawing.Point(177, 42)
        Me.lblshowtype.Name = "lblshowtype"
        Me.lblshowtype.Size = New System.Drawing.Size(155, 24)
        Me.lblshowtype.TabIndex = 7
        Me.lblshowtype.Text = "Showtype"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(342, 42)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(507, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(672, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 24)
        Me.TextBox2.TabIndex = 10
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(837, 42)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 11
        '
        'txtbatch
        '
        Me.txtbatch.Location = New System.Drawing.Point(12, 72)
        Me.txtbatch.Name = "txtbatch"
        Me.txtbatch.Size = New System.Drawing.Size(155, 24)
        Me.txtbatch.TabIndex = 12
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(177, 72)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 13
        '
        'txtbatchnoedit
        '
        Me.txtbatchnoedit.Location = New System.Drawing.Point(342, 72)
        Me.txtbatchnoedit.Name = "txtbatchnoedit"
        Me.txtbatchnoedit.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchnoedit.TabIndex = 14
        '
        'txtboxqty
        '
        Me.txtboxqty.Location = New System.Drawing.Point(507, 72)
        Me.txtboxqty.Name = "txtboxqty"
        Me.txtboxqty.Size = New System.Drawing.Size(155, 24)
        Me.txtboxqty.TabIndex = 15
        '
        'txtcessamt
        '
        Me.txtcessamt.Location = New System.Drawing.Point(672, 72)
        Me.txtcessamt.Name = "txtcessamt"
        Me.txtcessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcessamt.TabIndex = 16
        Me.txtcessamt.Text = "0"
        '
        'txtcessper
        '
        Me.txtcessper.Location = New System.Drawing.Point(837, 72)
        Me.txtcessper.Name = "txtcessper"
        Me.txtcessper.Size = New System.Drawing.Size(155, 24)
        Me.txtcessper.TabIndex = 17
        Me.txtcessper.Text = "0"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(12, 102)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.txtcompanyname.TabIndex = 18
        '
        'txtcomposition
        '
        Me.txtcomposition.Location = New System.Drawing.Point(177, 102)
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(155, 24)
        Me.txtcomposition.TabIndex = 19
        '
        'txtcurrentqty
        '
        Me.txtcurrentqty.Location = New System.Drawing.Point(342, 102)
        Me.txtcurrentqty.Name = "txtcurrentqty"
        Me.txtcurrentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcurrentqty.TabIndex = 20
        '
        'txtfullpktsalerate
        '
        Me.txtfullpktsalerate.Location = New System.Drawing.Point(507, 102)
        Me.txtfullpktsalerate.Name = "txtfullpktsalerate"
        Me.txtfullpktsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtfullpktsalerate.TabIndex = 21
        '
        'txthsncode
        '
        Me.txthsncode.Location = New System.Drawing.Point(672, 102)
        Me.txthsncode.Name = "txthsncode"
        Me.txthsncode.Size = New System.Drawing.Size(155, 24)
        Me.txthsncode.TabIndex = 22
        '
        'txtloose
        '
        Me.txtloose.Location = New System.Drawing.Point(837, 102)
        Me.txtloose.Name = "txtloose"
        Me.txtloose.Size = New System.Drawing.Size(155, 24)
        Me.txtloose.TabIndex = 23
        '
        'txtmfg
        '
        Me.txtmfg.Location = New System.Drawing.Point(12, 132)
        Me.txtmfg.Name = "txtmfg"
        Me.txtmfg.Size = New System.Drawing.Size(155, 24)
        Me.txtmfg.TabIndex = 24
        '
        'txtminqty
        '
        Me.txtminqty.Location = New System.Drawing.Point(177, 132)
        Me.txtminqty.Name = "txtminqty"
        Me.txtminqty.Size = New System.Drawing.Size(155, 24)
        Me.txtminqty.TabIndex = 25
        Me.txtminqty.Text = "0"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(342, 132)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(155, 24)
        Me.txtmrp.TabIndex = 26
        '
        'txtoldpack
        '
        Me.txtoldpack.Location = New System.Drawing.Point(507, 132)
        Me.txtoldpack.Name = "txtoldpack"
        Me.txtoldpack.Size = New System.Drawing.Size(155, 24)
        Me.txtoldpack.TabIndex = 27
        '
        'txtoppqty
        '
        Me.txtoppqty.Location = New System.Drawing.Point(672, 132)
        Me.txtoppqty.Name = "txtoppqty"
        Me.txtoppqty.Size = New System.Drawing.Size(155, 24)
        Me.txtoppqty.TabIndex = 28
        '
        'txtpack1
        '
        Me.txtpack1.Location = New System.Drawing.Point(837, 132)
        Me.txtpack1.Name = "txtpack1"
        Me.txtpack1.Size = New System.Drawing.Size(155, 24)
        Me.txtpack1.TabIndex = 29
        '
        'txtpack2loose
        '
        Me.txtpack2loose.Location = New System.Drawing.Point(12, 162)
        Me.txtpack2loose.Name = "txtpack2loose"
        Me.txtpack2loose.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2loose.TabIndex = 30
        '
        'txtpacking
        '
        Me.txtpacking.Location = New System.Drawing.Point(177, 162)
        Me.txtpacking.Name = "txtpacking"
        Me.txtpacking.Size = New System.Drawing.Size(155, 24)
        Me.txtpacking.TabIndex = 31
        '
        'txtper
        '
        Me.txtper.Location = New System.Drawing.Point(342, 162)
        Me.txtper.Name = "txtper"
        Me.txtper.Size = New System.Drawing.Size(155, 24)
        Me.txtper.TabIndex = 32
        '
        'txtproductnamedit
        '
        Me.txtproductnamedit.Location = New System.Drawing.Point(507, 162)
        Me.txtproductnamedit.Name = "txtproductnamedit"
        Me.txtproductnamedit.Size = New System.Drawing.Size(155, 24)
        Me.txtproductnamedit.TabIndex = 33
        '
        'txtpur
        '
        Me.txtpur.Location = New System.Drawing.Point(672, 162)
        Me.txtpur.Name = "txtpur"
        Me.txtpur.Size = New System.Drawing.Size(155, 24)
        Me.txtpur.TabIndex = 34
        '
        'txtrackno
        '
        Me.txtrackno.Location = New System.Drawing.Point(837, 162)
        Me.txtrackno.Name = "txtrackno"
        Me.txtrackno.Size = New System.Drawing.Size(155, 24)
        Me.txtrackno.TabIndex = 35
        '
        'txtsale
        '
        Me.txtsale.Location = New System.Drawing.Point(12, 192)
        Me.txtsale.Name = "txtsale"
        Me.txtsale.Size = New System.Drawing.Size(155, 24)
        Me.txtsale.TabIndex = 36
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(177, 192)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 37
        Me.txtsalerate.Text = "0"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(342, 192)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 38
        '
        'txttrade
        '
        Me.txttrade.Location = New System.Drawing.Point(507, 192)
        Me.txttrade.Name = "txttrade"
        Me.txttrade.Size = New System.Drawing.Size(155, 24)
        Me.txttrade.TabIndex = 39
        '
        'DateTimePicker1exp
        '
        Me.DateTimePicker1exp.Location = New System.Drawing.Point(672, 192)
        Me.DateTimePicker1exp.Name = "DateTimePicker1exp"
        Me.DateTimePicker1exp.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1exp.TabIndex = 40
        '
        'cmbcopy
        '
        Me.cmbcopy.Location = New System.Drawing.Point(837, 192)
        Me.cmbcopy.Name = "cmbcopy"
        Me.cmbcopy.Size = New System.Drawing.Size(155, 24)
        Me.cmbcopy.TabIndex = 41
        '
        'cmbdays
        '
        Me.cmbdays.Location = New System.Drawing.Point(12, 222)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(155, 24)
        Me.cmbdays.TabIndex = 42
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(177, 222)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 43
        '
        'cmbitemmore
        '
        Me.cmbitemmore.Location = New System.Drawing.Point(342, 222)
        Me.cmbitemmore.Name = "cmbitemmore"
        Me.cmbitemmore.Size = New System.Drawing.Size(155, 24)
        Me.cmbitemmore.TabIndex = 44
        '
        'cmbmedicinework2
        '
        Me.cmbmedicinework2.Location = New System.Drawing.Point(507, 222)
        Me.cmbmedicinework2.Name = "cmbmedicinework2"
        Me.cmbmedicinework2.Size = New System.Drawing.Size(155, 24)
        Me.cmbmedicinework2.TabIndex = 45
        '
        'cmbpurtax
        '
        Me.cmbpurtax.Location = New System.Drawing.Point(672, 222)
        Me.cmbpurtax.Name = "cmbpurtax"
        Me.cmbpurtax.Size = New System.Drawing.Size(155, 24)
        Me.cmbpurtax.TabIndex = 46
        '
        'cmbsaletax
        '
        Me.cmbsaletax.Location = New System.Drawing.Point(837, 222)
        Me.cmbsaletax.Name = "cmbsaletax"
        Me.cmbsaletax.Size = New System.Drawing.Size(155, 24)
        Me.cmbsaletax.TabIndex = 47
        '
        'cmbtime
        '
        Me.cmbtime.Location = New System.Drawing.Point(12, 252)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(155, 24)
        Me.cmbtime.TabIndex = 48
        '
        'cmbunit
        '
        Me.cmbunit.Location = New System.Drawing.Point(177, 252)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(155, 24)
        Me.cmbunit.TabIndex = 49
        '
        'cnbdose
        '
        Me.cnbdose.Location = New System.Drawing.Point(342, 252)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(155, 24)
        Me.cnbdose.TabIndex = 50
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(507, 252)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 51
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(672, 252)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 52
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(837, 252)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 53
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'chkmfgcal
        '
        Me.chkmfgcal.Location = New System.Drawing.Point(12, 282)
        Me.chkmfgcal.Name = "chkmfgcal"
        Me.chkmfgcal.Size = New System.Drawing.Size(155, 24)
        Me.chkmfgcal.TabIndex = 54
        Me.chkmfgcal.Text = "Mfgcal"
        Me.chkmfgcal.UseVisualStyleBackColor = True
        '
        'chkpack1
        '
        Me.chkpack1.Location = New System.Drawing.Point(177, 282)
        Me.chkpack1.Name = "chkpack1"
        Me.chkpack1.Size = New System.Drawing.Size(155, 24)
        Me.chkpack1.TabIndex = 55
        Me.chkpack1.Text = "Pack1"
        Me.chkpack1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 282)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 282)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 59
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(12, 312)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(155, 60)
        Me.cmbmedicine.TabIndex = 60
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 312)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 312)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(507, 312)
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
        Me.DataGridView1opening.Location = New System.Drawing.Point(12, 384)
        Me.DataGridView1opening.Name = "DataGridView1opening"
        Me.DataGridView1opening.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1opening.TabIndex = 64
        '
        'DataGridView1showitem
        '
        Me.DataGridView1showitem.AllowUserToAddRows = False
        Me.DataGridView1showitem.ColumnCount = 2
        Me.DataGridView1showitem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1showitem.Location = New System.Drawing.Point(12, 576)
        Me.DataGridView1showitem.Name = "DataGridView1showitem"
        Me.DataGridView1showitem.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1showitem.TabIndex = 65
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 768)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 66
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.AllowUserToAddRows = False
        Me.DataGridView3composition.ColumnCount = 1
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 960)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 67
        '
        'productnameentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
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
        Me.Controls.Add(Me.cmbunit)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.cmbsaletax)
        Me.Controls.Add(Me.cmbpurtax)
        Me.Controls.Add(Me.cmbmedicinework2)
        Me.Controls.Add(Me.cmbitemmore)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.cmbcopy)
        Me.Controls.Add(Me.DateTimePicker1exp)
        Me.Controls.Add(Me.txttrade)
        Me.Controls.Add(Me.txtserialno)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtsale)
        Me.Controls.Add(Me.txtrackno)
        Me.Controls.Add(Me.txtpur)
        Me.Controls.Add(Me.txtproductnamedit)
        Me.Controls.Add(Me.txtper)
        Me.Controls.Add(Me.txtpacking)
        Me.Controls.Add(Me.txtpack2loose)
        Me.Controls.Add(Me.txtpack1)
        Me.Controls.Add(Me.txtoppqty)
        Me.Controls.Add(Me.txtoldpack)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtminqty)
        Me.Controls.Add(Me.txtmfg)
        Me.Controls.Add(Me.txtloose)
        Me.Controls.Add(Me.txthsncode)
        Me.Controls.Add(Me.txtfullpktsalerate)
        Me.Controls.Add(Me.txtcurrentqty)
        Me.Controls.Add(Me.txtcomposition)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.txtcessper)
        Me.Controls.Add(Me.txtcessamt)
        Me.Controls.Add(Me.txtboxqty)
        Me.Controls.Add(Me.txtbatchnoedit)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.txtbatch)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbproductname)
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
End Class
