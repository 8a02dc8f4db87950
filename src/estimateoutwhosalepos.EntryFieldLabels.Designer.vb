Partial Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.lblstocktotal = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.ckhroundedoff = New System.Windows.Forms.CheckBox()
        Me.cmbitemsearch = New System.Windows.Forms.ComboBox()
        Me.chkitemsearchtype = New System.Windows.Forms.CheckBox()
        Me.chkpack1 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblreturn = New System.Windows.Forms.Label()
        Me.lblbillamt = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ckhqrcode = New System.Windows.Forms.CheckBox()
        Me.ckhqrcodebilldetails = New System.Windows.Forms.CheckBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.lblnoofitem = New System.Windows.Forms.Label()
        Me.RichTextBox2shipto = New System.Windows.Forms.RichTextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtdusesamt = New System.Windows.Forms.TextBox()
        Me.lblcalculation = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.chkpartymobno = New System.Windows.Forms.CheckBox()
        Me.DataGridView4mobbilldues = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker3entry = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1sale = New System.Windows.Forms.DataGridView()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtamountfooter = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtdisfooter = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txttaxamtfooter = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtaddless = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.lbl21txtseries = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.ComboBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.lbl21txtgstno = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblstatename = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblpostname = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblrealtimebal = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblbillingon = New System.Windows.Forms.Label()
        Me.lblpanno = New System.Windows.Forms.Label()
        Me.lblemaiid = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblcityname = New System.Windows.Forms.Label()
        Me.lblpincode = New System.Windows.Forms.Label()
        Me.lblmobno = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblhqtarea = New System.Windows.Forms.Label()
        Me.lbladd2 = New System.Windows.Forms.Label()
        Me.lbladd1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblstate = New System.Windows.Forms.Label()
        Me.lblgstin = New System.Windows.Forms.Label()
        Me.lbldlno = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblcreditlimit = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.chkbarcodebill = New System.Windows.Forms.CheckBox()
        Me.chkitemserialno = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbbilltype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbilltype = New System.Windows.Forms.Label()
        Me.txtonline = New System.Windows.Forms.TextBox()
        Me.lbl21txtonline = New System.Windows.Forms.Label()
        Me.txtcash = New System.Windows.Forms.TextBox()
        Me.lbl21txtcash = New System.Windows.Forms.Label()
        Me.cmbonlinetype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbonlinetype = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblupdate = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtfreeqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtfreeqty = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblbackdues = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtcasename = New System.Windows.Forms.TextBox()
        Me.lbl21txtcasename = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.DataGridView4posgride = New System.Windows.Forms.DataGridView()
        Me.DataGridView4batch = New System.Windows.Forms.DataGridView()
        Me.GroupBox7batchdetails = New System.Windows.Forms.GroupBox()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lblsupplier = New System.Windows.Forms.Label()
        Me.lblcompany = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.lblenteyno = New System.Windows.Forms.Label()
        Me.lblbillno = New System.Windows.Forms.Label()
        Me.lbldisper = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox7itemgride = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7item = New System.Windows.Forms.GroupBox()
        Me.cmbcolourstock = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblmrp = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lblrealtimestock = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblminqty = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Column42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmbsalesman = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsalesman = New System.Windows.Forms.Label()
        Me.lblactualrate = New System.Windows.Forms.Label()
        Me.cmbgodownbranchname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgodownbranchname = New System.Windows.Forms.Label()
        Me.chkgodownbranch = New System.Windows.Forms.CheckBox()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtnotesbill = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotesbill = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4mobbilldues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7item.SuspendLayout()
        Me.GroupBox7batchdetails.SuspendLayout()
        Me.GroupBox7itemgride.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbldate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3entry)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtaddress1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1088, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 760)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 24)
        Me.Label3.TabIndex = 500
        Me.Label3.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(177, 760)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 24)
        Me.Label6.TabIndex = 501
        Me.Label6.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(342, 760)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(155, 24)
        Me.Label32.TabIndex = 502
        Me.Label32.Text = ""
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(507, 760)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(155, 24)
        Me.Label57.TabIndex = 503
        Me.Label57.Text = ""
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(672, 760)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(155, 24)
        Me.Label58.TabIndex = 504
        Me.Label58.Text = ""
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(837, 760)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(155, 24)
        Me.Label61.TabIndex = 505
        Me.Label61.Text = ""
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(1002, 760)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(155, 24)
        Me.Label62.TabIndex = 506
        Me.Label62.Text = "Label62"
        Me.Label62.Visible = False
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(1167, 760)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(155, 24)
        Me.Label96.TabIndex = 507
        Me.Label96.Text = "Label96"
        Me.Label96.Visible = False
        '
        'lblactualrate
        '
        Me.lblactualrate.Location = New System.Drawing.Point(12, 805)
        Me.lblactualrate.Name = "lblactualrate"
        Me.lblactualrate.Size = New System.Drawing.Size(155, 24)
        Me.lblactualrate.TabIndex = 508
        Me.lblactualrate.Text = "0"
        '
        'lblbackdues
        '
        Me.lblbackdues.Location = New System.Drawing.Point(177, 805)
        Me.lblbackdues.Name = "lblbackdues"
        Me.lblbackdues.Size = New System.Drawing.Size(155, 24)
        Me.lblbackdues.TabIndex = 509
        Me.lblbackdues.Text = ""
        '
        'lblcalculation
        '
        Me.lblcalculation.Location = New System.Drawing.Point(342, 805)
        Me.lblcalculation.Name = "lblcalculation"
        Me.lblcalculation.Size = New System.Drawing.Size(155, 24)
        Me.lblcalculation.TabIndex = 510
        Me.lblcalculation.Text = ""
        '
        'lblstatename
        '
        Me.lblstatename.Location = New System.Drawing.Point(507, 805)
        Me.lblstatename.Name = "lblstatename"
        Me.lblstatename.Size = New System.Drawing.Size(155, 24)
        Me.lblstatename.TabIndex = 511
        Me.lblstatename.Text = ""
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(672, 791)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(672, 805)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress2.TabIndex = 512
        '
        'lbl21txtcasename
        '
        Me.lbl21txtcasename.AutoSize = True
        Me.lbl21txtcasename.Location = New System.Drawing.Point(837, 791)
        Me.lbl21txtcasename.Name = "lbl21txtcasename"
        Me.lbl21txtcasename.Text = "Casename"
        '
        'txtcasename
        '
        Me.txtcasename.Location = New System.Drawing.Point(837, 805)
        Me.txtcasename.Name = "txtcasename"
        Me.txtcasename.Size = New System.Drawing.Size(155, 24)
        Me.txtcasename.TabIndex = 513
        '
        'lbl21txtcash
        '
        Me.lbl21txtcash.AutoSize = True
        Me.lbl21txtcash.Location = New System.Drawing.Point(1002, 791)
        Me.lbl21txtcash.Name = "lbl21txtcash"
        Me.lbl21txtcash.Text = "Cash Receive Amount"
        '
        'txtcash
        '
        Me.txtcash.Location = New System.Drawing.Point(1002, 805)
        Me.txtcash.Name = "txtcash"
        Me.txtcash.Size = New System.Drawing.Size(155, 24)
        Me.txtcash.TabIndex = 514
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(1167, 791)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(1167, 805)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtentryno.TabIndex = 515
        '
        'lbl21txtfreeqty
        '
        Me.lbl21txtfreeqty.AutoSize = True
        Me.lbl21txtfreeqty.Location = New System.Drawing.Point(12, 836)
        Me.lbl21txtfreeqty.Name = "lbl21txtfreeqty"
        Me.lbl21txtfreeqty.Text = "Free Qty"
        '
        'txtfreeqty
        '
        Me.txtfreeqty.Location = New System.Drawing.Point(12, 850)
        Me.txtfreeqty.Name = "txtfreeqty"
        Me.txtfreeqty.Size = New System.Drawing.Size(155, 24)
        Me.txtfreeqty.TabIndex = 516
        '
        'lbl21txtgstno
        '
        Me.lbl21txtgstno.AutoSize = True
        Me.lbl21txtgstno.Location = New System.Drawing.Point(177, 836)
        Me.lbl21txtgstno.Name = "lbl21txtgstno"
        Me.lbl21txtgstno.Text = "GST No"
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(177, 850)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(155, 24)
        Me.txtgstno.TabIndex = 517
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(342, 836)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(342, 850)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobileno.TabIndex = 518
        '
        'lbl21txtnotesbill
        '
        Me.lbl21txtnotesbill.AutoSize = True
        Me.lbl21txtnotesbill.Location = New System.Drawing.Point(507, 836)
        Me.lbl21txtnotesbill.Name = "lbl21txtnotesbill"
        Me.lbl21txtnotesbill.Text = "Notes"
        '
        'txtnotesbill
        '
        Me.txtnotesbill.Location = New System.Drawing.Point(507, 850)
        Me.txtnotesbill.Name = "txtnotesbill"
        Me.txtnotesbill.Size = New System.Drawing.Size(155, 24)
        Me.txtnotesbill.TabIndex = 519
        '
        'lbl21txtonline
        '
        Me.lbl21txtonline.AutoSize = True
        Me.lbl21txtonline.Location = New System.Drawing.Point(672, 836)
        Me.lbl21txtonline.Name = "lbl21txtonline"
        Me.lbl21txtonline.Text = "Other Receive Amount"
        '
        'txtonline
        '
        Me.txtonline.Location = New System.Drawing.Point(672, 850)
        Me.txtonline.Name = "txtonline"
        Me.txtonline.Size = New System.Drawing.Size(155, 24)
        Me.txtonline.TabIndex = 520
        '
        'lbl21txtseries
        '
        Me.lbl21txtseries.AutoSize = True
        Me.lbl21txtseries.Location = New System.Drawing.Point(837, 836)
        Me.lbl21txtseries.Name = "lbl21txtseries"
        Me.lbl21txtseries.Text = "Inv Name"
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(837, 850)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(155, 24)
        Me.txtseries.TabIndex = 521
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(1002, 836)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(1002, 850)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 522
        '
        'lbl21cmbbilltype
        '
        Me.lbl21cmbbilltype.AutoSize = True
        Me.lbl21cmbbilltype.Location = New System.Drawing.Point(1167, 836)
        Me.lbl21cmbbilltype.Name = "lbl21cmbbilltype"
        Me.lbl21cmbbilltype.Text = "Bill Type"
        '
        'cmbbilltype
        '
        Me.cmbbilltype.Location = New System.Drawing.Point(1167, 850)
        Me.cmbbilltype.Name = "cmbbilltype"
        Me.cmbbilltype.Size = New System.Drawing.Size(155, 24)
        Me.cmbbilltype.TabIndex = 523
        '
        'lbl21cmbgodownbranchname
        '
        Me.lbl21cmbgodownbranchname.AutoSize = True
        Me.lbl21cmbgodownbranchname.Location = New System.Drawing.Point(12, 881)
        Me.lbl21cmbgodownbranchname.Name = "lbl21cmbgodownbranchname"
        Me.lbl21cmbgodownbranchname.Text = "Godown Branch Name"
        '
        'cmbgodownbranchname
        '
        Me.cmbgodownbranchname.Location = New System.Drawing.Point(12, 895)
        Me.cmbgodownbranchname.Name = "cmbgodownbranchname"
        Me.cmbgodownbranchname.Size = New System.Drawing.Size(155, 24)
        Me.cmbgodownbranchname.TabIndex = 524
        '
        'lbl21cmbonlinetype
        '
        Me.lbl21cmbonlinetype.AutoSize = True
        Me.lbl21cmbonlinetype.Location = New System.Drawing.Point(177, 881)
        Me.lbl21cmbonlinetype.Name = "lbl21cmbonlinetype"
        Me.lbl21cmbonlinetype.Text = "Online Type"
        '
        'cmbonlinetype
        '
        Me.cmbonlinetype.Location = New System.Drawing.Point(177, 895)
        Me.cmbonlinetype.Name = "cmbonlinetype"
        Me.cmbonlinetype.Size = New System.Drawing.Size(155, 24)
        Me.cmbonlinetype.TabIndex = 525
        '
        'lbl21cmbsalesman
        '
        Me.lbl21cmbsalesman.AutoSize = True
        Me.lbl21cmbsalesman.Location = New System.Drawing.Point(342, 881)
        Me.lbl21cmbsalesman.Name = "lbl21cmbsalesman"
        Me.lbl21cmbsalesman.Text = "Salesman"
        '
        'cmbsalesman
        '
        Me.cmbsalesman.Location = New System.Drawing.Point(342, 895)
        Me.cmbsalesman.Name = "cmbsalesman"
        Me.cmbsalesman.Size = New System.Drawing.Size(155, 24)
        Me.cmbsalesman.TabIndex = 526
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 895)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 527
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(672, 881)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Account Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 895)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 528
        '
        'chkgodownbranch
        '
        Me.chkgodownbranch.Location = New System.Drawing.Point(837, 895)
        Me.chkgodownbranch.Name = "chkgodownbranch"
        Me.chkgodownbranch.Size = New System.Drawing.Size(155, 24)
        Me.chkgodownbranch.TabIndex = 529
        Me.chkgodownbranch.Text = "Godown / Branch"
        Me.chkgodownbranch.UseVisualStyleBackColor = True
        '
        'chkitemserialno
        '
        Me.chkitemserialno.Location = New System.Drawing.Point(1002, 895)
        Me.chkitemserialno.Name = "chkitemserialno"
        Me.chkitemserialno.Size = New System.Drawing.Size(155, 24)
        Me.chkitemserialno.TabIndex = 530
        Me.chkitemserialno.Text = "Item Serial No"
        Me.chkitemserialno.UseVisualStyleBackColor = True
        '
        'chkpartymobno
        '
        Me.chkpartymobno.Location = New System.Drawing.Point(1167, 895)
        Me.chkpartymobno.Name = "chkpartymobno"
        Me.chkpartymobno.Size = New System.Drawing.Size(155, 24)
        Me.chkpartymobno.TabIndex = 531
        Me.chkpartymobno.Text = "Party Mobile No"
        Me.chkpartymobno.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 925)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 532
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 925)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 533
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 925)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 534
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(507, 925)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox6.TabIndex = 535
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ""
        '
        'estimateoutwhosalepos
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.chkpartymobno)
        Me.Controls.Add(Me.chkitemserialno)
        Me.Controls.Add(Me.chkgodownbranch)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbsalesman)
        Me.Controls.Add(Me.lbl21cmbsalesman)
        Me.Controls.Add(Me.cmbonlinetype)
        Me.Controls.Add(Me.lbl21cmbonlinetype)
        Me.Controls.Add(Me.cmbgodownbranchname)
        Me.Controls.Add(Me.lbl21cmbgodownbranchname)
        Me.Controls.Add(Me.cmbbilltype)
        Me.Controls.Add(Me.lbl21cmbbilltype)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.lbl21txtseries)
        Me.Controls.Add(Me.txtonline)
        Me.Controls.Add(Me.lbl21txtonline)
        Me.Controls.Add(Me.txtnotesbill)
        Me.Controls.Add(Me.lbl21txtnotesbill)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.lbl21txtgstno)
        Me.Controls.Add(Me.txtfreeqty)
        Me.Controls.Add(Me.lbl21txtfreeqty)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtcash)
        Me.Controls.Add(Me.lbl21txtcash)
        Me.Controls.Add(Me.txtcasename)
        Me.Controls.Add(Me.lbl21txtcasename)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.lblstatename)
        Me.Controls.Add(Me.lblcalculation)
        Me.Controls.Add(Me.lblbackdues)
        Me.Controls.Add(Me.lblactualrate)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()

    End Sub
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtseries As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgstno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbilltype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtonline As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcash As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbonlinetype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfreeqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcasename As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsalesman As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgodownbranchname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotesbill As System.Windows.Forms.Label
End Class
