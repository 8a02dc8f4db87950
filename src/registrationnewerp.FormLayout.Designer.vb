Partial Class registrationnewerp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.txtregnoextra = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnoextra = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcode = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.RichTextBox()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtviewfee = New System.Windows.Forms.Label()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatienttype = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grouppatientprevies = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cmbregprevies = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregprevies = New System.Windows.Forms.Label()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.cmbrefby = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.RadioButton1ref = New System.Windows.Forms.RadioButton()
        Me.RadioButton2con = New System.Windows.Forms.RadioButton()
        Me.RadioButton3dia = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.cmbbarcodeserach = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbarcodeserach = New System.Windows.Forms.Label()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txttimeedit = New System.Windows.Forms.TextBox()
        Me.lbl21txttimeedit = New System.Windows.Forms.Label()
        Me.txtregnodublicate = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnodublicate = New System.Windows.Forms.Label()
        Me.txtrecno = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecno = New System.Windows.Forms.Label()
        Me.chkautoregno = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.picture1photo = New System.Windows.Forms.PictureBox()
        Me.chkdefultpicture = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1validupto = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1validupto = New System.Windows.Forms.Label()
        Me.txtmonth = New System.Windows.Forms.TextBox()
        Me.lbl21txtmonth = New System.Windows.Forms.Label()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.lbl21txtdays = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DateTimePicker4edittime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker4edittime = New System.Windows.Forms.Label()
        Me.txtlefteye = New System.Windows.Forms.TextBox()
        Me.lbl21txtlefteye = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.txtrighteye = New System.Windows.Forms.TextBox()
        Me.lbl21txtrighteye = New System.Windows.Forms.Label()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.lbl21txtno = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillno = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcountryname = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.cmbmarotalstatus = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmarotalstatus = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.cmbselectrelation = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbselectrelation = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcatogryofpatient = New System.Windows.Forms.Label()
        Me.cmbondnewgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbondnewgroup = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimetxtdateofbirth = New System.Windows.Forms.Label()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtyearmode = New System.Windows.Forms.ComboBox()
        Me.lbl21txtyearmode = New System.Windows.Forms.Label()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.lbl21txtyear = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.lbl21cmboccupation = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbconsltantby = New System.Windows.Forms.TextBox()
        Me.lbl21cmbconsltantby = New System.Windows.Forms.Label()
        Me.cmbdiagnosis = New System.Windows.Forms.TextBox()
        Me.lbl21cmbdiagnosis = New System.Windows.Forms.Label()
        Me.txtrefroomno = New System.Windows.Forms.TextBox()
        Me.lbl21txtrefroomno = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdiscountamt = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtduesamt = New System.Windows.Forms.Label()
        Me.grouppatientprevies.SuspendLayout()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Chddno"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(10, 23)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 0
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Other Type"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(180, 23)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 1
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Receive"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 23)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 2
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Receive"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 23)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 3
        '
        'lbl21txtregnoextra
        '
        Me.lbl21txtregnoextra.AutoSize = True
        Me.lbl21txtregnoextra.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtregnoextra.Name = "lbl21txtregnoextra"
        Me.lbl21txtregnoextra.Text = "Reg No Extra"
        '
        'txtregnoextra
        '
        Me.txtregnoextra.Location = New System.Drawing.Point(690, 23)
        Me.txtregnoextra.Name = "txtregnoextra"
        Me.txtregnoextra.Size = New System.Drawing.Size(160, 20)
        Me.txtregnoextra.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(860, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Label35"
        Me.Label35.Visible = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 68)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Label27"
        Me.Label27.Visible = False
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(180, 68)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(350, 68)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 20)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = ""
        '
        'lbl21txtbarcode
        '
        Me.lbl21txtbarcode.AutoSize = True
        Me.lbl21txtbarcode.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtbarcode.Name = "lbl21txtbarcode"
        Me.lbl21txtbarcode.Text = "Barcode No"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(520, 68)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 9
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(10, 783)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        Me.txtremarks.TabIndex = 10
        '
        'lbl21txtviewfee
        '
        Me.lbl21txtviewfee.AutoSize = True
        Me.lbl21txtviewfee.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtviewfee.Name = "lbl21txtviewfee"
        Me.lbl21txtviewfee.Text = "View Fee"
        '
        'txtviewfee
        '
        Me.txtviewfee.Location = New System.Drawing.Point(690, 68)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.Size = New System.Drawing.Size(160, 20)
        Me.txtviewfee.TabIndex = 11
        '
        'lbl21cmbpatienttype
        '
        Me.lbl21cmbpatienttype.AutoSize = True
        Me.lbl21cmbpatienttype.Location = New System.Drawing.Point(860, 54)
        Me.lbl21cmbpatienttype.Name = "lbl21cmbpatienttype"
        Me.lbl21cmbpatienttype.Text = "Nameof Fee"
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(860, 68)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatienttype.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 113)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Label31"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(180, 113)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Label32"
        Me.Label32.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 113)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Save and Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 113)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(860, 99)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(860, 113)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 18
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 158)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Label30"
        Me.Label30.Visible = False
        '
        'grouppatientprevies
        '
        Me.grouppatientprevies.Location = New System.Drawing.Point(350, 783)
        Me.grouppatientprevies.Name = "grouppatientprevies"
        Me.grouppatientprevies.Size = New System.Drawing.Size(330, 90)
        Me.grouppatientprevies.TabIndex = 20
        Me.grouppatientprevies.Text = ""
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(180, 158)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(160, 20)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = ""
        '
        'lbl21cmbregprevies
        '
        Me.lbl21cmbregprevies.AutoSize = True
        Me.lbl21cmbregprevies.Location = New System.Drawing.Point(350, 144)
        Me.lbl21cmbregprevies.Name = "lbl21cmbregprevies"
        Me.lbl21cmbregprevies.Text = "Regprevies"
        '
        'cmbregprevies
        '
        Me.cmbregprevies.FormattingEnabled = True
        Me.cmbregprevies.Location = New System.Drawing.Point(350, 158)
        Me.cmbregprevies.Name = "cmbregprevies"
        Me.cmbregprevies.Size = New System.Drawing.Size(160, 21)
        Me.cmbregprevies.TabIndex = 22
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1registrationrpt.ColumnCount = 5
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(10, 883)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1registrationrpt.TabIndex = 23
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(520, 158)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 20)
        Me.cmbrefby.TabIndex = 24
        '
        'RadioButton1ref
        '
        Me.RadioButton1ref.Location = New System.Drawing.Point(690, 158)
        Me.RadioButton1ref.Name = "RadioButton1ref"
        Me.RadioButton1ref.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1ref.TabIndex = 25
        Me.RadioButton1ref.Text = "Ref By"
        Me.RadioButton1ref.UseVisualStyleBackColor = True
        '
        'RadioButton2con
        '
        Me.RadioButton2con.Location = New System.Drawing.Point(860, 158)
        Me.RadioButton2con.Name = "RadioButton2con"
        Me.RadioButton2con.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2con.TabIndex = 26
        Me.RadioButton2con.Text = "Consultant"
        Me.RadioButton2con.UseVisualStyleBackColor = True
        '
        'RadioButton3dia
        '
        Me.RadioButton3dia.Location = New System.Drawing.Point(10, 203)
        Me.RadioButton3dia.Name = "RadioButton3dia"
        Me.RadioButton3dia.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3dia.TabIndex = 27
        Me.RadioButton3dia.Text = "Diagnosis"
        Me.RadioButton3dia.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(180, 203)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton5.TabIndex = 28
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.Visible = False
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'lbl21cmbbarcodeserach
        '
        Me.lbl21cmbbarcodeserach.AutoSize = True
        Me.lbl21cmbbarcodeserach.Location = New System.Drawing.Point(350, 189)
        Me.lbl21cmbbarcodeserach.Name = "lbl21cmbbarcodeserach"
        Me.lbl21cmbbarcodeserach.Text = "Reg No Ipd"
        '
        'cmbbarcodeserach
        '
        Me.cmbbarcodeserach.FormattingEnabled = True
        Me.cmbbarcodeserach.Location = New System.Drawing.Point(350, 203)
        Me.cmbbarcodeserach.Name = "cmbbarcodeserach"
        Me.cmbbarcodeserach.Size = New System.Drawing.Size(160, 21)
        Me.cmbbarcodeserach.TabIndex = 29
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(520, 203)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 30
        Me.lblusermake.Text = ""
        '
        'lbl21txttimeedit
        '
        Me.lbl21txttimeedit.AutoSize = True
        Me.lbl21txttimeedit.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txttimeedit.Name = "lbl21txttimeedit"
        Me.lbl21txttimeedit.Text = "Time Edit"
        '
        'txttimeedit
        '
        Me.txttimeedit.Location = New System.Drawing.Point(690, 203)
        Me.txttimeedit.Name = "txttimeedit"
        Me.txttimeedit.Size = New System.Drawing.Size(160, 20)
        Me.txttimeedit.TabIndex = 31
        '
        'lbl21txtregnodublicate
        '
        Me.lbl21txtregnodublicate.AutoSize = True
        Me.lbl21txtregnodublicate.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtregnodublicate.Name = "lbl21txtregnodublicate"
        Me.lbl21txtregnodublicate.Text = "Regnodublicate"
        '
        'txtregnodublicate
        '
        Me.txtregnodublicate.Location = New System.Drawing.Point(860, 203)
        Me.txtregnodublicate.Name = "txtregnodublicate"
        Me.txtregnodublicate.Size = New System.Drawing.Size(160, 20)
        Me.txtregnodublicate.TabIndex = 32
        '
        'lbl21txtrecno
        '
        Me.lbl21txtrecno.AutoSize = True
        Me.lbl21txtrecno.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtrecno.Name = "lbl21txtrecno"
        Me.lbl21txtrecno.Text = "Received No"
        '
        'txtrecno
        '
        Me.txtrecno.Location = New System.Drawing.Point(10, 248)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 20)
        Me.txtrecno.TabIndex = 33
        '
        'chkautoregno
        '
        Me.chkautoregno.Location = New System.Drawing.Point(180, 248)
        Me.chkautoregno.Name = "chkautoregno"
        Me.chkautoregno.Size = New System.Drawing.Size(160, 20)
        Me.chkautoregno.TabIndex = 34
        Me.chkautoregno.Text = "Auto Reg No"
        Me.chkautoregno.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(350, 248)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 35
        Me.Button10.Text = "Print Setup"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'picture1photo
        '
        Me.picture1photo.Location = New System.Drawing.Point(520, 883)
        Me.picture1photo.Name = "picture1photo"
        Me.picture1photo.Size = New System.Drawing.Size(160, 120)
        Me.picture1photo.TabIndex = 36
        '
        'chkdefultpicture
        '
        Me.chkdefultpicture.Location = New System.Drawing.Point(520, 248)
        Me.chkdefultpicture.Name = "chkdefultpicture"
        Me.chkdefultpicture.Size = New System.Drawing.Size(160, 20)
        Me.chkdefultpicture.TabIndex = 37
        Me.chkdefultpicture.Text = "Default Picture"
        Me.chkdefultpicture.UseVisualStyleBackColor = True
        '
        'lbl21DateTimePicker1validupto
        '
        Me.lbl21DateTimePicker1validupto.AutoSize = True
        Me.lbl21DateTimePicker1validupto.Location = New System.Drawing.Point(690, 234)
        Me.lbl21DateTimePicker1validupto.Name = "lbl21DateTimePicker1validupto"
        Me.lbl21DateTimePicker1validupto.Text = "Valid Upto"
        '
        'DateTimePicker1validupto
        '
        Me.DateTimePicker1validupto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1validupto.Location = New System.Drawing.Point(690, 248)
        Me.DateTimePicker1validupto.Name = "DateTimePicker1validupto"
        Me.DateTimePicker1validupto.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1validupto.TabIndex = 38
        '
        'lbl21txtmonth
        '
        Me.lbl21txtmonth.AutoSize = True
        Me.lbl21txtmonth.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtmonth.Name = "lbl21txtmonth"
        Me.lbl21txtmonth.Text = "Age Month"
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(860, 248)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        Me.txtmonth.TabIndex = 39
        '
        'lbl21txtdays
        '
        Me.lbl21txtdays.AutoSize = True
        Me.lbl21txtdays.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtdays.Name = "lbl21txtdays"
        Me.lbl21txtdays.Text = "Age Day"
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(10, 293)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        Me.txtdays.TabIndex = 40
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 1073)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 41
        '
        'lbl21DateTimePicker4edittime
        '
        Me.lbl21DateTimePicker4edittime.AutoSize = True
        Me.lbl21DateTimePicker4edittime.Location = New System.Drawing.Point(180, 279)
        Me.lbl21DateTimePicker4edittime.Name = "lbl21DateTimePicker4edittime"
        Me.lbl21DateTimePicker4edittime.Text = "Entry Time"
        '
        'DateTimePicker4edittime
        '
        Me.DateTimePicker4edittime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4edittime.Location = New System.Drawing.Point(180, 293)
        Me.DateTimePicker4edittime.Name = "DateTimePicker4edittime"
        Me.DateTimePicker4edittime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4edittime.TabIndex = 42
        '
        'lbl21txtlefteye
        '
        Me.lbl21txtlefteye.AutoSize = True
        Me.lbl21txtlefteye.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtlefteye.Name = "lbl21txtlefteye"
        Me.lbl21txtlefteye.Text = "Left Eye"
        '
        'txtlefteye
        '
        Me.txtlefteye.Location = New System.Drawing.Point(350, 293)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(160, 20)
        Me.txtlefteye.TabIndex = 43
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(520, 293)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(160, 20)
        Me.Label141.TabIndex = 44
        Me.Label141.Text = ""
        '
        'lbl21txtrighteye
        '
        Me.lbl21txtrighteye.AutoSize = True
        Me.lbl21txtrighteye.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtrighteye.Name = "lbl21txtrighteye"
        Me.lbl21txtrighteye.Text = "Right Eye"
        '
        'txtrighteye
        '
        Me.txtrighteye.Location = New System.Drawing.Point(690, 293)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(160, 20)
        Me.txtrighteye.TabIndex = 45
        '
        'lbl21txtno
        '
        Me.lbl21txtno.AutoSize = True
        Me.lbl21txtno.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtno.Name = "lbl21txtno"
        Me.lbl21txtno.Text = "Patient No"
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(860, 293)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 46
        '
        'lbl21txtbillno
        '
        Me.lbl21txtbillno.AutoSize = True
        Me.lbl21txtbillno.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtbillno.Name = "lbl21txtbillno"
        Me.lbl21txtbillno.Text = "Reg Bill No"
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(10, 338)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtbillno.TabIndex = 47
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(180, 324)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(180, 338)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 48
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(350, 324)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No Ipd"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 338)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 49
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(520, 338)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(690, 338)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 20)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(860, 338)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Label8"
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 383)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(180, 383)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(350, 369)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(350, 383)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 55
        '
        'lbl21cmbcountryname
        '
        Me.lbl21cmbcountryname.AutoSize = True
        Me.lbl21cmbcountryname.Location = New System.Drawing.Point(520, 369)
        Me.lbl21cmbcountryname.Name = "lbl21cmbcountryname"
        Me.lbl21cmbcountryname.Text = "Country Name"
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(520, 383)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 56
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(690, 383)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 20)
        Me.Label74.TabIndex = 57
        Me.Label74.Text = ""
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(860, 369)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title Name"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(860, 383)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 58
        '
        'lbl21cmbmarotalstatus
        '
        Me.lbl21cmbmarotalstatus.AutoSize = True
        Me.lbl21cmbmarotalstatus.Location = New System.Drawing.Point(10, 414)
        Me.lbl21cmbmarotalstatus.Name = "lbl21cmbmarotalstatus"
        Me.lbl21cmbmarotalstatus.Text = "Marital Status"
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(10, 428)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbmarotalstatus.TabIndex = 59
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(180, 428)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.TabIndex = 60
        Me.Label50.Text = ""
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(350, 414)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(350, 428)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        Me.txtstate.TabIndex = 61
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(520, 414)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(520, 428)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 62
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(690, 414)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(690, 428)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 63
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(860, 414)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(860, 428)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress2.TabIndex = 64
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(10, 459)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 473)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(180, 473)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(350, 459)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Nameof Group"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(350, 473)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 67
        '
        'lbl21cmbselectrelation
        '
        Me.lbl21cmbselectrelation.AutoSize = True
        Me.lbl21cmbselectrelation.Location = New System.Drawing.Point(520, 459)
        Me.lbl21cmbselectrelation.Name = "lbl21cmbselectrelation"
        Me.lbl21cmbselectrelation.Text = "Select Group"
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(520, 473)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrelation.TabIndex = 68
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(690, 459)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name Patient"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(690, 473)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 69
        '
        'lbl21cmbcatogryofpatient
        '
        Me.lbl21cmbcatogryofpatient.AutoSize = True
        Me.lbl21cmbcatogryofpatient.Location = New System.Drawing.Point(860, 459)
        Me.lbl21cmbcatogryofpatient.Name = "lbl21cmbcatogryofpatient"
        Me.lbl21cmbcatogryofpatient.Text = "Type Of Patient"
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(860, 473)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 70
        '
        'lbl21cmbondnewgroup
        '
        Me.lbl21cmbondnewgroup.AutoSize = True
        Me.lbl21cmbondnewgroup.Location = New System.Drawing.Point(10, 504)
        Me.lbl21cmbondnewgroup.Name = "lbl21cmbondnewgroup"
        Me.lbl21cmbondnewgroup.Text = "Group"
        '
        'cmbondnewgroup
        '
        Me.cmbondnewgroup.FormattingEnabled = True
        Me.cmbondnewgroup.Location = New System.Drawing.Point(10, 518)
        Me.cmbondnewgroup.Name = "cmbondnewgroup"
        Me.cmbondnewgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbondnewgroup.TabIndex = 71
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(180, 518)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Label11"
        Me.Label11.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 518)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "Label13"
        Me.Label13.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(520, 518)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(690, 518)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(860, 518)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "Label17"
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 563)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "Label18"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(180, 563)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 78
        Me.Label19.Text = "Label19"
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(350, 563)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.TabIndex = 79
        Me.Label20.Text = "Label20"
        Me.Label20.Visible = False
        '
        'lbl21datetimetxtdateofbirth
        '
        Me.lbl21datetimetxtdateofbirth.AutoSize = True
        Me.lbl21datetimetxtdateofbirth.Location = New System.Drawing.Point(520, 549)
        Me.lbl21datetimetxtdateofbirth.Name = "lbl21datetimetxtdateofbirth"
        Me.lbl21datetimetxtdateofbirth.Text = "Date Of Birth"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(520, 563)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        Me.datetimetxtdateofbirth.TabIndex = 80
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(690, 549)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "Prbpm"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(690, 563)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 81
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(860, 563)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(160, 20)
        Me.Label70.TabIndex = 82
        Me.Label70.Text = ""
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(10, 594)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "Spo2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(10, 608)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 83
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(180, 608)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 20)
        Me.Label69.TabIndex = 84
        Me.Label69.Text = ""
        '
        'lbl21txtyearmode
        '
        Me.lbl21txtyearmode.AutoSize = True
        Me.lbl21txtyearmode.Location = New System.Drawing.Point(350, 594)
        Me.lbl21txtyearmode.Name = "lbl21txtyearmode"
        Me.lbl21txtyearmode.Text = "Mobile 2"
        '
        'txtyearmode
        '
        Me.txtyearmode.FormattingEnabled = True
        Me.txtyearmode.Location = New System.Drawing.Point(350, 608)
        Me.txtyearmode.Name = "txtyearmode"
        Me.txtyearmode.Size = New System.Drawing.Size(160, 21)
        Me.txtyearmode.TabIndex = 85
        '
        'lbl21txtyear
        '
        Me.lbl21txtyear.AutoSize = True
        Me.lbl21txtyear.Location = New System.Drawing.Point(520, 594)
        Me.lbl21txtyear.Name = "lbl21txtyear"
        Me.lbl21txtyear.Text = "Age"
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(520, 608)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        Me.txtyear.TabIndex = 86
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(690, 608)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 20)
        Me.Label48.TabIndex = 87
        Me.Label48.Text = "Label48"
        Me.Label48.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(860, 608)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 20)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Label24"
        Me.Label24.Visible = False
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(10, 639)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Sex"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 653)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 89
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(180, 653)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "Label36"
        Me.Label36.Visible = False
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(350, 639)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(350, 653)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 91
        '
        'lbl21cmboccupation
        '
        Me.lbl21cmboccupation.AutoSize = True
        Me.lbl21cmboccupation.Location = New System.Drawing.Point(520, 639)
        Me.lbl21cmboccupation.Name = "lbl21cmboccupation"
        Me.lbl21cmboccupation.Text = "Occupation"
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(520, 653)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        Me.cmboccupation.TabIndex = 92
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(690, 639)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(690, 653)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 93
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(860, 653)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "Label23"
        Me.Label23.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 698)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 20)
        Me.Label25.TabIndex = 95
        Me.Label25.Text = "Label25"
        Me.Label25.Visible = False
        '
        'lbl21cmbconsltantby
        '
        Me.lbl21cmbconsltantby.AutoSize = True
        Me.lbl21cmbconsltantby.Location = New System.Drawing.Point(180, 684)
        Me.lbl21cmbconsltantby.Name = "lbl21cmbconsltantby"
        Me.lbl21cmbconsltantby.Text = "Doctor Name"
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.Location = New System.Drawing.Point(180, 698)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 20)
        Me.cmbconsltantby.TabIndex = 96
        '
        'lbl21cmbdiagnosis
        '
        Me.lbl21cmbdiagnosis.AutoSize = True
        Me.lbl21cmbdiagnosis.Location = New System.Drawing.Point(350, 684)
        Me.lbl21cmbdiagnosis.Name = "lbl21cmbdiagnosis"
        Me.lbl21cmbdiagnosis.Text = "Diagnosis"
        '
        'cmbdiagnosis
        '
        Me.cmbdiagnosis.Location = New System.Drawing.Point(350, 698)
        Me.cmbdiagnosis.Name = "cmbdiagnosis"
        Me.cmbdiagnosis.Size = New System.Drawing.Size(160, 20)
        Me.cmbdiagnosis.TabIndex = 97
        '
        'lbl21txtrefroomno
        '
        Me.lbl21txtrefroomno.AutoSize = True
        Me.lbl21txtrefroomno.Location = New System.Drawing.Point(520, 684)
        Me.lbl21txtrefroomno.Name = "lbl21txtrefroomno"
        Me.lbl21txtrefroomno.Text = "Ref Room No"
        '
        'txtrefroomno
        '
        Me.txtrefroomno.Location = New System.Drawing.Point(520, 698)
        Me.txtrefroomno.Name = "txtrefroomno"
        Me.txtrefroomno.Size = New System.Drawing.Size(160, 20)
        Me.txtrefroomno.TabIndex = 98
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(690, 684)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(690, 698)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 99
        '
        'lbl21txtdiscountamt
        '
        Me.lbl21txtdiscountamt.AutoSize = True
        Me.lbl21txtdiscountamt.Location = New System.Drawing.Point(860, 684)
        Me.lbl21txtdiscountamt.Name = "lbl21txtdiscountamt"
        Me.lbl21txtdiscountamt.Text = "Discount Amount"
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(860, 698)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountamt.TabIndex = 100
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column29
        '
        Me.Column29.HeaderText = "Column29"
        Me.Column29.Name = "Column29"
        '
        'Column31
        '
        Me.Column31.HeaderText = "Column31"
        Me.Column31.Name = "Column31"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Column30"
        Me.Column30.Name = "Column30"
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(10, 729)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        Me.lbl21txtage.Visible = False
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(10, 743)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 101
        Me.txtage.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 743)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl21txtduesamt
        '
        Me.lbl21txtduesamt.AutoSize = True
        Me.lbl21txtduesamt.Location = New System.Drawing.Point(350, 729)
        Me.lbl21txtduesamt.Name = "lbl21txtduesamt"
        Me.lbl21txtduesamt.Text = "Duesamt"
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(350, 743)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        Me.txtduesamt.TabIndex = 103
        '
        'registrationnewerp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 955)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.lbl21txtduesamt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.lbl21txtdiscountamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtrefroomno)
        Me.Controls.Add(Me.lbl21txtrefroomno)
        Me.Controls.Add(Me.cmbdiagnosis)
        Me.Controls.Add(Me.lbl21cmbdiagnosis)
        Me.Controls.Add(Me.cmbconsltantby)
        Me.Controls.Add(Me.lbl21cmbconsltantby)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.cmboccupation)
        Me.Controls.Add(Me.lbl21cmboccupation)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.txtyear)
        Me.Controls.Add(Me.lbl21txtyear)
        Me.Controls.Add(Me.txtyearmode)
        Me.Controls.Add(Me.lbl21txtyearmode)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.lbl21txtprbpm)
        Me.Controls.Add(Me.datetimetxtdateofbirth)
        Me.Controls.Add(Me.lbl21datetimetxtdateofbirth)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbondnewgroup)
        Me.Controls.Add(Me.lbl21cmbondnewgroup)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.lbl21cmbcatogryofpatient)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.cmbselectrelation)
        Me.Controls.Add(Me.lbl21cmbselectrelation)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.lbl21txtnameofrelation)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.lbl21txtstate)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.cmbmarotalstatus)
        Me.Controls.Add(Me.lbl21cmbmarotalstatus)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.lbl21cmbcountryname)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.lbl21txtbillno)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.lbl21txtno)
        Me.Controls.Add(Me.txtrighteye)
        Me.Controls.Add(Me.lbl21txtrighteye)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.txtlefteye)
        Me.Controls.Add(Me.lbl21txtlefteye)
        Me.Controls.Add(Me.DateTimePicker4edittime)
        Me.Controls.Add(Me.lbl21DateTimePicker4edittime)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.lbl21txtdays)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.lbl21txtmonth)
        Me.Controls.Add(Me.DateTimePicker1validupto)
        Me.Controls.Add(Me.lbl21DateTimePicker1validupto)
        Me.Controls.Add(Me.chkdefultpicture)
        Me.Controls.Add(Me.picture1photo)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.chkautoregno)
        Me.Controls.Add(Me.txtrecno)
        Me.Controls.Add(Me.lbl21txtrecno)
        Me.Controls.Add(Me.txtregnodublicate)
        Me.Controls.Add(Me.lbl21txtregnodublicate)
        Me.Controls.Add(Me.txttimeedit)
        Me.Controls.Add(Me.lbl21txttimeedit)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.cmbbarcodeserach)
        Me.Controls.Add(Me.lbl21cmbbarcodeserach)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton3dia)
        Me.Controls.Add(Me.RadioButton2con)
        Me.Controls.Add(Me.RadioButton1ref)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.cmbregprevies)
        Me.Controls.Add(Me.lbl21cmbregprevies)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.grouppatientprevies)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.cmbpatienttype)
        Me.Controls.Add(Me.lbl21cmbpatienttype)
        Me.Controls.Add(Me.txtviewfee)
        Me.Controls.Add(Me.lbl21txtviewfee)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.lbl21txtbarcode)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.txtregnoextra)
        Me.Controls.Add(Me.lbl21txtregnoextra)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.Name = "registrationnewerp"
        Me.Text = "registrationnewerp"
        Me.grouppatientprevies.ResumeLayout(False)
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnoextra As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtviewfee As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatienttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregprevies As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbarcodeserach As System.Windows.Forms.Label
    Friend WithEvents lbl21txttimeedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnodublicate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1validupto As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmonth As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdays As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker4edittime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlefteye As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrighteye As System.Windows.Forms.Label
    Friend WithEvents lbl21txtno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcountryname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmarotalstatus As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcatogryofpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbondnewgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimetxtdateofbirth As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyearmode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyear As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21cmboccupation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbconsltantby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdiagnosis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefroomno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscountamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtduesamt As System.Windows.Forms.Label

    Friend WithEvents txtage As System.Windows.Forms.TextBox
End Class
