Partial Class quotationentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.lblbackdues = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblbillamt = New System.Windows.Forms.Label()
        Me.lblbillno = New System.Windows.Forms.Label()
        Me.lblcompany = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lbldisper = New System.Windows.Forms.Label()
        Me.lblenteyno = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblminqty = New System.Windows.Forms.Label()
        Me.lblmrp = New System.Windows.Forms.Label()
        Me.lblnoofitem = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblpurrateitem = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblreturn = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblstatename = New System.Windows.Forms.Label()
        Me.lblstocktotal = New System.Windows.Forms.Label()
        Me.lblsupplier = New System.Windows.Forms.Label()
        Me.txtaddless = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddless = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtamountfooter = New System.Windows.Forms.TextBox()
        Me.lbl21txtamountfooter = New System.Windows.Forms.Label()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchno = New System.Windows.Forms.Label()
        Me.txtcasename = New System.Windows.Forms.TextBox()
        Me.lbl21txtcasename = New System.Windows.Forms.Label()
        Me.txtcash = New System.Windows.Forms.TextBox()
        Me.lbl21txtcash = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtdisfooter = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisfooter = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtfreeqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtfreeqty = New System.Windows.Forms.Label()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.lbl21txtgstno = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvno = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrp = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtonline = New System.Windows.Forms.TextBox()
        Me.lbl21txtonline = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.lbl21txtrounded = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.lbl21txtseries = New System.Windows.Forms.Label()
        Me.txttaxamtfooter = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxamtfooter = New System.Windows.Forms.Label()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxper = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.cmbbilltype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbilltype = New System.Windows.Forms.Label()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.cmbitemsearch = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbitemsearch = New System.Windows.Forms.Label()
        Me.cmbonlinetype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbonlinetype = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtname = New System.Windows.Forms.ComboBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3entry = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3entry = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.chkbarcodebill = New System.Windows.Forms.CheckBox()
        Me.chkitemsearchtype = New System.Windows.Forms.CheckBox()
        Me.chkitemserialno = New System.Windows.Forms.CheckBox()
        Me.ckhqrcode = New System.Windows.Forms.CheckBox()
        Me.ckhqrcodebilldetails = New System.Windows.Forms.CheckBox()
        Me.ckhroundedoff = New System.Windows.Forms.CheckBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7batchdetails = New System.Windows.Forms.GroupBox()
        Me.GroupBox7item = New System.Windows.Forms.GroupBox()
        Me.GroupBox7itemgride = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1sale = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4batch = New System.Windows.Forms.DataGridView()
        Me.DataGridView4posgride = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(177, 12)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(155, 24)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = ""
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(342, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(155, 24)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = ""
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(507, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(155, 24)
        Me.Label61.TabIndex = 3
        Me.Label61.Text = ""
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(672, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(155, 24)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "Label62"
        Me.Label62.Visible = False
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(837, 12)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(155, 24)
        Me.Label96.TabIndex = 5
        Me.Label96.Text = ""
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(12, 42)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(155, 24)
        Me.Label112.TabIndex = 6
        Me.Label112.Text = ""
        '
        'lblbackdues
        '
        Me.lblbackdues.Location = New System.Drawing.Point(177, 42)
        Me.lblbackdues.Name = "lblbackdues"
        Me.lblbackdues.Size = New System.Drawing.Size(155, 24)
        Me.lblbackdues.TabIndex = 7
        Me.lblbackdues.Text = ""
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(342, 42)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(155, 24)
        Me.lblbarcode.TabIndex = 8
        Me.lblbarcode.Text = ""
        '
        'lblbillamt
        '
        Me.lblbillamt.Location = New System.Drawing.Point(507, 42)
        Me.lblbillamt.Name = "lblbillamt"
        Me.lblbillamt.Size = New System.Drawing.Size(155, 24)
        Me.lblbillamt.TabIndex = 9
        Me.lblbillamt.Text = ""
        '
        'lblbillno
        '
        Me.lblbillno.Location = New System.Drawing.Point(672, 42)
        Me.lblbillno.Name = "lblbillno"
        Me.lblbillno.Size = New System.Drawing.Size(155, 24)
        Me.lblbillno.TabIndex = 10
        Me.lblbillno.Text = ""
        '
        'lblcompany
        '
        Me.lblcompany.Location = New System.Drawing.Point(837, 42)
        Me.lblcompany.Name = "lblcompany"
        Me.lblcompany.Size = New System.Drawing.Size(155, 24)
        Me.lblcompany.TabIndex = 11
        Me.lblcompany.Text = ""
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(12, 72)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(155, 24)
        Me.lblconvpack.TabIndex = 12
        Me.lblconvpack.Text = ""
        '
        'lbldate
        '
        Me.lbldate.Location = New System.Drawing.Point(177, 72)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(155, 24)
        Me.lbldate.TabIndex = 13
        Me.lbldate.Text = ""
        '
        'lbldisper
        '
        Me.lbldisper.Location = New System.Drawing.Point(342, 72)
        Me.lbldisper.Name = "lbldisper"
        Me.lbldisper.Size = New System.Drawing.Size(155, 24)
        Me.lbldisper.TabIndex = 14
        Me.lbldisper.Text = ""
        '
        'lblenteyno
        '
        Me.lblenteyno.Location = New System.Drawing.Point(507, 72)
        Me.lblenteyno.Name = "lblenteyno"
        Me.lblenteyno.Size = New System.Drawing.Size(155, 24)
        Me.lblenteyno.TabIndex = 15
        Me.lblenteyno.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(672, 72)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 16
        Me.lblgstper.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(837, 72)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 17
        Me.lblhsncode.Text = ""
        '
        'lblminqty
        '
        Me.lblminqty.Location = New System.Drawing.Point(12, 102)
        Me.lblminqty.Name = "lblminqty"
        Me.lblminqty.Size = New System.Drawing.Size(155, 24)
        Me.lblminqty.TabIndex = 18
        Me.lblminqty.Text = ""
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(177, 102)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(155, 24)
        Me.lblmrp.TabIndex = 19
        Me.lblmrp.Text = ""
        '
        'lblnoofitem
        '
        Me.lblnoofitem.Location = New System.Drawing.Point(342, 102)
        Me.lblnoofitem.Name = "lblnoofitem"
        Me.lblnoofitem.Size = New System.Drawing.Size(155, 24)
        Me.lblnoofitem.TabIndex = 20
        Me.lblnoofitem.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(507, 102)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 21
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(672, 102)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 22
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(837, 102)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 23
        Me.lblpurrate.Text = ""
        '
        'lblpurrateitem
        '
        Me.lblpurrateitem.Location = New System.Drawing.Point(12, 132)
        Me.lblpurrateitem.Name = "lblpurrateitem"
        Me.lblpurrateitem.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrateitem.TabIndex = 24
        Me.lblpurrateitem.Text = ""
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(177, 132)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(155, 24)
        Me.lblrackno.TabIndex = 25
        Me.lblrackno.Text = ""
        '
        'lblreturn
        '
        Me.lblreturn.Location = New System.Drawing.Point(342, 132)
        Me.lblreturn.Name = "lblreturn"
        Me.lblreturn.Size = New System.Drawing.Size(155, 24)
        Me.lblreturn.TabIndex = 26
        Me.lblreturn.Text = ""
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(507, 132)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 27
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(672, 132)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 28
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(837, 132)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 29
        Me.lblscheme.Text = ""
        '
        'lblstocktotal
        '
        Me.lblstocktotal.Location = New System.Drawing.Point(12, 177)
        Me.lblstocktotal.Name = "lblstocktotal"
        Me.lblstocktotal.Size = New System.Drawing.Size(155, 24)
        Me.lblstocktotal.TabIndex = 30
        Me.lblstocktotal.Text = ""
        '
        'lblsupplier
        '
        Me.lblsupplier.Location = New System.Drawing.Point(177, 177)
        Me.lblsupplier.Name = "lblsupplier"
        Me.lblsupplier.Size = New System.Drawing.Size(155, 24)
        Me.lblsupplier.TabIndex = 31
        Me.lblsupplier.Text = ""
        '
        'lbl21txtaddless
        '
        Me.lbl21txtaddless.AutoSize = True
        Me.lbl21txtaddless.Location = New System.Drawing.Point(342, 163)
        Me.lbl21txtaddless.Name = "lbl21txtaddless"
        Me.lbl21txtaddless.Text = "Add/Less"
        '
        'txtaddless
        '
        Me.txtaddless.Location = New System.Drawing.Point(342, 177)
        Me.txtaddless.Name = "txtaddless"
        Me.txtaddless.Size = New System.Drawing.Size(155, 24)
        Me.txtaddless.TabIndex = 32
        Me.txtaddless.Text = "0"
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(507, 163)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(507, 177)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 33
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(672, 163)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(672, 177)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress2.TabIndex = 34
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(837, 163)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(837, 177)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(155, 24)
        Me.txtamount.TabIndex = 35
        '
        'lbl21txtamountfooter
        '
        Me.lbl21txtamountfooter.AutoSize = True
        Me.lbl21txtamountfooter.Location = New System.Drawing.Point(12, 208)
        Me.lbl21txtamountfooter.Name = "lbl21txtamountfooter"
        Me.lbl21txtamountfooter.Text = "Amount Footer"
        '
        'txtamountfooter
        '
        Me.txtamountfooter.Location = New System.Drawing.Point(12, 222)
        Me.txtamountfooter.Name = "txtamountfooter"
        Me.txtamountfooter.Size = New System.Drawing.Size(155, 24)
        Me.txtamountfooter.TabIndex = 36
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(177, 208)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(177, 222)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 37
        '
        'lbl21txtbatchno
        '
        Me.lbl21txtbatchno.AutoSize = True
        Me.lbl21txtbatchno.Location = New System.Drawing.Point(342, 208)
        Me.lbl21txtbatchno.Name = "lbl21txtbatchno"
        Me.lbl21txtbatchno.Text = "Batch No"
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(342, 222)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchno.TabIndex = 38
        '
        'lbl21txtcasename
        '
        Me.lbl21txtcasename.AutoSize = True
        Me.lbl21txtcasename.Location = New System.Drawing.Point(507, 208)
        Me.lbl21txtcasename.Name = "lbl21txtcasename"
        Me.lbl21txtcasename.Text = "Casename"
        '
        'txtcasename
        '
        Me.txtcasename.Location = New System.Drawing.Point(507, 222)
        Me.txtcasename.Name = "txtcasename"
        Me.txtcasename.Size = New System.Drawing.Size(155, 24)
        Me.txtcasename.TabIndex = 39
        '
        'lbl21txtcash
        '
        Me.lbl21txtcash.AutoSize = True
        Me.lbl21txtcash.Location = New System.Drawing.Point(672, 208)
        Me.lbl21txtcash.Name = "lbl21txtcash"
        Me.lbl21txtcash.Text = "Cash"
        '
        'txtcash
        '
        Me.txtcash.Location = New System.Drawing.Point(672, 222)
        Me.txtcash.Name = "txtcash"
        Me.txtcash.Size = New System.Drawing.Size(155, 24)
        Me.txtcash.TabIndex = 40
        Me.txtcash.Text = "0"
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(837, 208)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(837, 222)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtdisamt.TabIndex = 41
        '
        'lbl21txtdisfooter
        '
        Me.lbl21txtdisfooter.AutoSize = True
        Me.lbl21txtdisfooter.Location = New System.Drawing.Point(12, 253)
        Me.lbl21txtdisfooter.Name = "lbl21txtdisfooter"
        Me.lbl21txtdisfooter.Text = "Discount Footer"
        '
        'txtdisfooter
        '
        Me.txtdisfooter.Location = New System.Drawing.Point(12, 267)
        Me.txtdisfooter.Name = "txtdisfooter"
        Me.txtdisfooter.Size = New System.Drawing.Size(155, 24)
        Me.txtdisfooter.TabIndex = 42
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(177, 253)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(177, 267)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(155, 24)
        Me.txtdisper.TabIndex = 43
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(342, 253)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(342, 267)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtentryno.TabIndex = 44
        '
        'lbl21txtfreeqty
        '
        Me.lbl21txtfreeqty.AutoSize = True
        Me.lbl21txtfreeqty.Location = New System.Drawing.Point(507, 253)
        Me.lbl21txtfreeqty.Name = "lbl21txtfreeqty"
        Me.lbl21txtfreeqty.Text = "Free Qty"
        '
        'txtfreeqty
        '
        Me.txtfreeqty.Location = New System.Drawing.Point(507, 267)
        Me.txtfreeqty.Name = "txtfreeqty"
        Me.txtfreeqty.Size = New System.Drawing.Size(155, 24)
        Me.txtfreeqty.TabIndex = 45
        Me.txtfreeqty.Text = "0"
        '
        'lbl21txtgstno
        '
        Me.lbl21txtgstno.AutoSize = True
        Me.lbl21txtgstno.Location = New System.Drawing.Point(672, 253)
        Me.lbl21txtgstno.Name = "lbl21txtgstno"
        Me.lbl21txtgstno.Text = "GSTIN Self"
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(672, 267)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(155, 24)
        Me.txtgstno.TabIndex = 46
        '
        'lbl21txtinvno
        '
        Me.lbl21txtinvno.AutoSize = True
        Me.lbl21txtinvno.Location = New System.Drawing.Point(837, 253)
        Me.lbl21txtinvno.Name = "lbl21txtinvno"
        Me.lbl21txtinvno.Text = "Inv No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(837, 267)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(155, 24)
        Me.txtinvno.TabIndex = 47
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(12, 298)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(12, 312)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobileno.TabIndex = 48
        '
        'lbl21txtmrp
        '
        Me.lbl21txtmrp.AutoSize = True
        Me.lbl21txtmrp.Location = New System.Drawing.Point(177, 298)
        Me.lbl21txtmrp.Name = "lbl21txtmrp"
        Me.lbl21txtmrp.Text = "MRP"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(177, 312)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(155, 24)
        Me.txtmrp.TabIndex = 49
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(342, 298)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(342, 312)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 50
        '
        'lbl21txtonline
        '
        Me.lbl21txtonline.AutoSize = True
        Me.lbl21txtonline.Location = New System.Drawing.Point(507, 298)
        Me.lbl21txtonline.Name = "lbl21txtonline"
        Me.lbl21txtonline.Text = "Online"
        '
        'txtonline
        '
        Me.txtonline.Location = New System.Drawing.Point(507, 312)
        Me.txtonline.Name = "txtonline"
        Me.txtonline.Size = New System.Drawing.Size(155, 24)
        Me.txtonline.TabIndex = 51
        Me.txtonline.Text = "0"
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(672, 298)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(672, 312)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 52
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(837, 298)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(837, 312)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 53
        '
        'lbl21txtrounded
        '
        Me.lbl21txtrounded.AutoSize = True
        Me.lbl21txtrounded.Location = New System.Drawing.Point(12, 343)
        Me.lbl21txtrounded.Name = "lbl21txtrounded"
        Me.lbl21txtrounded.Text = "Rounded"
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(12, 357)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(155, 24)
        Me.txtrounded.TabIndex = 54
        Me.txtrounded.Text = "0"
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(177, 343)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(177, 357)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 55
        '
        'lbl21txtseries
        '
        Me.lbl21txtseries.AutoSize = True
        Me.lbl21txtseries.Location = New System.Drawing.Point(342, 343)
        Me.lbl21txtseries.Name = "lbl21txtseries"
        Me.lbl21txtseries.Text = "Inv Name"
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(342, 357)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(155, 24)
        Me.txtseries.TabIndex = 56
        '
        'lbl21txttaxamtfooter
        '
        Me.lbl21txttaxamtfooter.AutoSize = True
        Me.lbl21txttaxamtfooter.Location = New System.Drawing.Point(507, 343)
        Me.lbl21txttaxamtfooter.Name = "lbl21txttaxamtfooter"
        Me.lbl21txttaxamtfooter.Text = "Tax Amount Footer"
        '
        'txttaxamtfooter
        '
        Me.txttaxamtfooter.Location = New System.Drawing.Point(507, 357)
        Me.txttaxamtfooter.Name = "txttaxamtfooter"
        Me.txttaxamtfooter.Size = New System.Drawing.Size(155, 24)
        Me.txttaxamtfooter.TabIndex = 57
        '
        'lbl21txttaxper
        '
        Me.lbl21txttaxper.AutoSize = True
        Me.lbl21txttaxper.Location = New System.Drawing.Point(672, 343)
        Me.lbl21txttaxper.Name = "lbl21txttaxper"
        Me.lbl21txttaxper.Text = "Tax %"
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(672, 357)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(155, 24)
        Me.txttaxper.TabIndex = 58
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(837, 343)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Inv Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(837, 357)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 59
        '
        'lbl21cmbbilltype
        '
        Me.lbl21cmbbilltype.AutoSize = True
        Me.lbl21cmbbilltype.Location = New System.Drawing.Point(12, 388)
        Me.lbl21cmbbilltype.Name = "lbl21cmbbilltype"
        Me.lbl21cmbbilltype.Text = "Inv Mode"
        '
        'cmbbilltype
        '
        Me.cmbbilltype.Items.AddRange(New Object() {"Credit", "Cash", "OTHER"})
        Me.cmbbilltype.Location = New System.Drawing.Point(12, 402)
        Me.cmbbilltype.Name = "cmbbilltype"
        Me.cmbbilltype.Size = New System.Drawing.Size(155, 24)
        Me.cmbbilltype.TabIndex = 60
        Me.cmbbilltype.Text = "Credit"
        '
        'lbl21cmbitemsearch
        '
        Me.lbl21cmbitemsearch.AutoSize = True
        Me.lbl21cmbitemsearch.Location = New System.Drawing.Point(177, 388)
        Me.lbl21cmbitemsearch.Name = "lbl21cmbitemsearch"
        Me.lbl21cmbitemsearch.Text = "Item Search"
        '
        'cmbitemsearch
        '
        Me.cmbitemsearch.Location = New System.Drawing.Point(177, 402)
        Me.cmbitemsearch.Name = "cmbitemsearch"
        Me.cmbitemsearch.Size = New System.Drawing.Size(155, 24)
        Me.cmbitemsearch.TabIndex = 61
        '
        'lbl21cmbonlinetype
        '
        Me.lbl21cmbonlinetype.AutoSize = True
        Me.lbl21cmbonlinetype.Location = New System.Drawing.Point(342, 388)
        Me.lbl21cmbonlinetype.Name = "lbl21cmbonlinetype"
        Me.lbl21cmbonlinetype.Text = "Other Received Type"
        '
        'cmbonlinetype
        '
        Me.cmbonlinetype.Location = New System.Drawing.Point(342, 402)
        Me.cmbonlinetype.Name = "cmbonlinetype"
        Me.cmbonlinetype.Size = New System.Drawing.Size(155, 24)
        Me.cmbonlinetype.TabIndex = 62
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 402)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 63
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(672, 388)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Account Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 402)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 64
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(837, 402)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 65
        '
        'lbl21DateTimePicker3entry
        '
        Me.lbl21DateTimePicker3entry.AutoSize = True
        Me.lbl21DateTimePicker3entry.Location = New System.Drawing.Point(12, 433)
        Me.lbl21DateTimePicker3entry.Name = "lbl21DateTimePicker3entry"
        Me.lbl21DateTimePicker3entry.Text = "Entry Date"
        '
        'DateTimePicker3entry
        '
        Me.DateTimePicker3entry.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3entry.Location = New System.Drawing.Point(12, 447)
        Me.DateTimePicker3entry.Name = "DateTimePicker3entry"
        Me.DateTimePicker3entry.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker3entry.TabIndex = 66
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(177, 447)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(342, 447)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 68
        Me.CheckBox2.Text = "Payment Details"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(507, 447)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 69
        Me.CheckBox3.Text = "Item List"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(672, 447)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 70
        Me.CheckBox4.Text = "Item List"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'chkbarcodebill
        '
        Me.chkbarcodebill.Location = New System.Drawing.Point(837, 447)
        Me.chkbarcodebill.Name = "chkbarcodebill"
        Me.chkbarcodebill.Size = New System.Drawing.Size(155, 24)
        Me.chkbarcodebill.TabIndex = 71
        Me.chkbarcodebill.Text = "Barcode Bill"
        Me.chkbarcodebill.UseVisualStyleBackColor = True
        '
        'chkitemsearchtype
        '
        Me.chkitemsearchtype.Location = New System.Drawing.Point(12, 477)
        Me.chkitemsearchtype.Name = "chkitemsearchtype"
        Me.chkitemsearchtype.Size = New System.Drawing.Size(155, 24)
        Me.chkitemsearchtype.TabIndex = 72
        Me.chkitemsearchtype.Text = "Item Search Type"
        Me.chkitemsearchtype.UseVisualStyleBackColor = True
        '
        'chkitemserialno
        '
        Me.chkitemserialno.Location = New System.Drawing.Point(177, 477)
        Me.chkitemserialno.Name = "chkitemserialno"
        Me.chkitemserialno.Size = New System.Drawing.Size(155, 24)
        Me.chkitemserialno.TabIndex = 73
        Me.chkitemserialno.Text = "Item Serial No"
        Me.chkitemserialno.UseVisualStyleBackColor = True
        '
        'ckhqrcode
        '
        Me.ckhqrcode.Location = New System.Drawing.Point(342, 477)
        Me.ckhqrcode.Name = "ckhqrcode"
        Me.ckhqrcode.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcode.TabIndex = 74
        Me.ckhqrcode.Text = "Qrcode"
        Me.ckhqrcode.UseVisualStyleBackColor = True
        '
        'ckhqrcodebilldetails
        '
        Me.ckhqrcodebilldetails.Location = New System.Drawing.Point(507, 477)
        Me.ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        Me.ckhqrcodebilldetails.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcodebilldetails.TabIndex = 75
        Me.ckhqrcodebilldetails.Text = "Qrcodebilldetails"
        Me.ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'ckhroundedoff
        '
        Me.ckhroundedoff.Location = New System.Drawing.Point(672, 477)
        Me.ckhroundedoff.Name = "ckhroundedoff"
        Me.ckhroundedoff.Size = New System.Drawing.Size(155, 24)
        Me.ckhroundedoff.TabIndex = 76
        Me.ckhroundedoff.Text = "Roundedoff"
        Me.ckhroundedoff.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(837, 477)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 77
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 507)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "Open Quick Sale Order"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 507)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 79
        Me.Button2.Text = "Update and Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 507)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 80
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(507, 507)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 81
        Me.Button4.Text = "Save and Print"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(672, 507)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 82
        Me.Button6.Text = "Add Item"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 507)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 83
        Me.Button7.Text = "Open Quick Sale Order"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 537)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 84
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Location = New System.Drawing.Point(177, 537)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 537)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 86
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(507, 537)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 87
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(672, 537)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 88
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Details"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(837, 537)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox6.TabIndex = 89
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ""
        '
        'GroupBox7batchdetails
        '
        Me.GroupBox7batchdetails.Location = New System.Drawing.Point(12, 603)
        Me.GroupBox7batchdetails.Name = "GroupBox7batchdetails"
        Me.GroupBox7batchdetails.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox7batchdetails.TabIndex = 90
        Me.GroupBox7batchdetails.TabStop = False
        Me.GroupBox7batchdetails.Text = ""
        '
        'GroupBox7item
        '
        Me.GroupBox7item.Location = New System.Drawing.Point(177, 603)
        Me.GroupBox7item.Name = "GroupBox7item"
        Me.GroupBox7item.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox7item.TabIndex = 91
        Me.GroupBox7item.TabStop = False
        Me.GroupBox7item.Text = ""
        '
        'GroupBox7itemgride
        '
        Me.GroupBox7itemgride.Location = New System.Drawing.Point(342, 603)
        Me.GroupBox7itemgride.Name = "GroupBox7itemgride"
        Me.GroupBox7itemgride.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox7itemgride.TabIndex = 92
        Me.GroupBox7itemgride.TabStop = False
        Me.GroupBox7itemgride.Text = ""
        '
        'lblstatename
        '
        Me.lblstatename.Location = New System.Drawing.Point(507, 603)
        Me.lblstatename.Name = "lblstatename"
        Me.lblstatename.Size = New System.Drawing.Size(155, 24)
        Me.lblstatename.TabIndex = 98
        Me.lblstatename.Text = ""
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(672, 603)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Items.AddRange(New Object() {"posbillest"})
        Me.cmbformatname.Location = New System.Drawing.Point(672, 617)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(155, 24)
        Me.cmbformatname.TabIndex = 99
        Me.cmbformatname.Text = "posbillest"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(143, 24)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "&Add To Item"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 675)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 93
        '
        'DataGridView1sale
        '
        Me.DataGridView1sale.AllowUserToAddRows = False
        Me.DataGridView1sale.ColumnCount = 20
        Me.DataGridView1sale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1sale.Location = New System.Drawing.Point(12, 867)
        Me.DataGridView1sale.Name = "DataGridView1sale"
        Me.DataGridView1sale.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1sale.TabIndex = 94
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnCount = 8
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(12, 1059)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3.TabIndex = 95
        '
        'DataGridView4batch
        '
        Me.DataGridView4batch.AllowUserToAddRows = False
        Me.DataGridView4batch.ColumnCount = 8
        Me.DataGridView4batch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4batch.Location = New System.Drawing.Point(12, 1251)
        Me.DataGridView4batch.Name = "DataGridView4batch"
        Me.DataGridView4batch.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView4batch.TabIndex = 96
        '
        'DataGridView4posgride
        '
        Me.DataGridView4posgride.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4posgride.Location = New System.Drawing.Point(12, 1443)
        Me.DataGridView4posgride.Name = "DataGridView4posgride"
        Me.DataGridView4posgride.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView4posgride.TabIndex = 97
        '
        'quotationentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 765)
        Me.Controls.Add(Me.DataGridView4posgride)
        Me.Controls.Add(Me.DataGridView4batch)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView1sale)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.lblstatename)
        Me.Controls.Add(Me.GroupBox7itemgride)
        Me.Controls.Add(Me.GroupBox7item)
        Me.Controls.Add(Me.GroupBox7batchdetails)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.ckhroundedoff)
        Me.Controls.Add(Me.ckhqrcodebilldetails)
        Me.Controls.Add(Me.ckhqrcode)
        Me.Controls.Add(Me.chkitemserialno)
        Me.Controls.Add(Me.chkitemsearchtype)
        Me.Controls.Add(Me.chkbarcodebill)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DateTimePicker3entry)
        Me.Controls.Add(Me.lbl21DateTimePicker3entry)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbonlinetype)
        Me.Controls.Add(Me.lbl21cmbonlinetype)
        Me.Controls.Add(Me.cmbitemsearch)
        Me.Controls.Add(Me.lbl21cmbitemsearch)
        Me.Controls.Add(Me.cmbbilltype)
        Me.Controls.Add(Me.lbl21cmbbilltype)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.lbl21txttaxper)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.lbl21txttaxamtfooter)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.lbl21txtseries)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.lbl21txtrounded)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtonline)
        Me.Controls.Add(Me.lbl21txtonline)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lbl21txtmrp)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.lbl21txtinvno)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.lbl21txtgstno)
        Me.Controls.Add(Me.txtfreeqty)
        Me.Controls.Add(Me.lbl21txtfreeqty)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtdisfooter)
        Me.Controls.Add(Me.lbl21txtdisfooter)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtcash)
        Me.Controls.Add(Me.lbl21txtcash)
        Me.Controls.Add(Me.txtcasename)
        Me.Controls.Add(Me.lbl21txtcasename)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.lbl21txtbatchno)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.txtamountfooter)
        Me.Controls.Add(Me.lbl21txtamountfooter)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtaddless)
        Me.Controls.Add(Me.lbl21txtaddless)
        Me.Controls.Add(Me.lblsupplier)
        Me.Controls.Add(Me.lblstocktotal)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblreturn)
        Me.Controls.Add(Me.lblrackno)
        Me.Controls.Add(Me.lblpurrateitem)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblnoofitem)
        Me.Controls.Add(Me.lblmrp)
        Me.Controls.Add(Me.lblminqty)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblenteyno)
        Me.Controls.Add(Me.lbldisper)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblcompany)
        Me.Controls.Add(Me.lblbillno)
        Me.Controls.Add(Me.lblbillamt)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.lblbackdues)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label12)
        Me.Name = "quotationentry"
        Me.Text = "quotationentry"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddless As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamountfooter As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcodeno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcasename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcash As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisfooter As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfreeqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgstno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtonline As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrounded As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtseries As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxamtfooter As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxper As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbilltype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbitemsearch As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbonlinetype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3entry As System.Windows.Forms.Label
End Class
